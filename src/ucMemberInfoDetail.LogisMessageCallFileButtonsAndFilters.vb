' Wires the member detail control's tab lists (points, deliveries, messages, calls, files), its
' filter checkboxes and date pickers, its memo panel and its panel sizing to their actions. Each
' list's selection handler reads a key out of the selected row's Tag through RcCode.fnCodeRow and
' stores it in the shared intMemberDataKey. The add, modify, download and remove actions act on
' that key together with intMemberKey for the current member. Modify and remove on deliveries,
' calls and files first zero intMemberDataKey, then call the selection handler directly with
' Nothing arguments, so they always act on the row selected right now. Any action that reports
' success, and every filter change, zeroes intDisplayDataKey and then calls update_info_detail to
' reload the lists. Excel export goes through RcExcel and printing through RcPrintV2, each given
' the list view and a title built from the member name.
Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

#Region " 포인트 "
    ''' <summary>
    ''' Uses whatever value intMemberDataKey already holds. Unlike the delivery and call actions, it
    ''' does not re-read the list selection before deleting.
    ''' </summary>
    Private Sub btnMemberPointDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberPointDelete.Click
        If intMemberDataKey = 0 Then
            ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a No answer cancels, because the Select Case has no other branch. Any other dialog
        ' result goes on to the delete.
        Select Case ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                            "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            Case Windows.Forms.DialogResult.No
                Exit Sub
        End Select

        ' After a successful delete, both keys are zeroed so the removed row can no longer be
        ' targeted, and then the lists are reloaded.
        If fnMemberPointRemove(intMemberKey, intMemberDataKey) = True Then
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberPointExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberPointExcel.Click
        ' The export file name is the member name plus a tab suffix, e.g. a member named Kim gives
        ' "Kim_포인트". The code page comes from application settings.
        RiverControl.RcExcel.fnExcelOutput(lvMemberInfoPoint, txtMemberName.Text & "_포인트", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberPointPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberPointPrint.Click
        Dim strDivision As String = ""
        ' Trimming a string that starts out empty leaves it empty. The print header's division
        ' slot is therefore blank here, whereas the message and call prints pass their date
        ' picker's print date.
        strDivision = strDivision.Trim.TrimEnd("/"c)
        ' The record count text is the list's item count followed by "건", so 12 rows print as
        ' "12건".
        Dim oPrint As New RiverControl.RcPrintV2(lvMemberInfoPoint, "포인트", txtMemberName.Text, strDivision, "", lvMemberInfoPoint.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        oPrint.sbPrintDocument()
    End Sub
#End Region


#Region " 배송 "
    ''' <summary>
    ''' Also called directly with Nothing arguments by sbMemberLogisModify and btnLogisRemove_Click,
    ''' so it must not depend on sender or e.
    ''' </summary>
    Private Sub lvMemberLogis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvMemberInfoLogis.SelectedIndexChanged
        ' With no row selected, the key is reset to 0. Every delivery action treats 0 as "nothing
        ' selected".
        If lvMemberInfoLogis.SelectedItems.Count() = 0 Then
            intMemberDataKey = 0
        Else
            Try
                ' The delivery row key is stored in the row's Tag as an RcCode and read from its
                ' "LogisKey" column.
                intMemberDataKey = CType(RiverControl.RcCode.fnCtype(lvMemberInfoLogis.SelectedItems(0).Tag), RiverControl.RcCode).fnCodeRow("LogisKey")
            Catch ex As Exception
                ' If the Tag conversion fails, the assignment is skipped and intMemberDataKey
                ' keeps its earlier value. Callers that zero it first will then see 0.
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnLogisAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogisAdd.Click
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Passing 0 as the second argument starts a new delivery entry. sbMemberLogisModify calls
        ' the same function with the selected key to edit an existing one.
        If fnMemberLogisAdd(intMemberKey, 0, 0) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnLogisSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogisSearch.Click
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Both conditions must hold before tracking: a stored key and a row still selected in the
        ' list. The tracking values are then read from that selected row.
        If intMemberDataKey = 0 Or lvMemberInfoLogis.SelectedItems.Count = 0 Then
            ShowMsg("배송 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim strLogisName As String = ""
            Dim strLogisNumber As String = ""
            Dim blnDeliveryCompTF As Boolean = False

            With CType(RiverControl.RcCode.fnCtype(lvMemberInfoLogis.SelectedItems(0).Tag), RiverControl.RcCode)
                strLogisName = .fnCode("LogisName")
                ' Dashes are stripped from the tracking number before it is passed on, so
                ' "123-456-7890" becomes "1234567890".
                strLogisNumber = .fnCode("LogisNumber").ToString.Replace("-", "")
                ' The column value is converted implicitly to Boolean. A value that cannot be
                ' converted throws and is reported by the Catch below.
                blnDeliveryCompTF = .fnCode("DeliveryCompTF")

                ' The key passed is the stored intMemberDataKey. The name, number and completion
                ' flag come from the selected row's Tag.
                fnMemberLogisTrakking(intMemberDataKey, strLogisName, strLogisNumber, blnDeliveryCompTF)
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnLogisModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberLogisModify.Click
        Call sbMemberLogisModify()
    End Sub

    Private Sub lvMemberLogis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMemberInfoLogis.DoubleClick
        Call sbMemberLogisModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the delivery list.
    ''' </summary>
    Private Sub sbMemberLogisModify()
        ' Zeroing the key before re-reading the selection means an empty selection or a failed Tag
        ' conversion shows the warning, instead of editing a stale row.
        intMemberDataKey = 0
        lvMemberLogis_SelectedIndexChanged(Nothing, Nothing)
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 배송 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The selected key as the second argument opens the entry for editing. The view is
        ' reloaded only when the function reports success.
        If fnMemberLogisAdd(intMemberKey, intMemberDataKey, 0) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnLogisRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberLogisRemove.Click
        ' Same re-read pattern as sbMemberLogisModify: the key is cleared, then rebuilt from the
        ' current selection.
        intMemberDataKey = 0
        lvMemberLogis_SelectedIndexChanged(Nothing, Nothing)
        If intMemberDataKey = 0 Then
            ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Select Case ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                            "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            Case Windows.Forms.DialogResult.No
                Exit Sub
        End Select

        ' Once the removal succeeds, a delete work record is logged against the member. The keys
        ' are then cleared and the lists reloaded.
        If fnMemberLogisRemove(intMemberDataKey) = True Then
            fnAddWorking(WORK_DELETE, "회원 배송 내역 삭제", intMemberKey, 0, 0, 0, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberLogisExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberLogisExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvMemberInfoLogis, txtMemberName.Text & "_배송", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberLogisPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberLogisPrint.Click
        Dim strDivision As String = ""
        strDivision = strDivision.Trim.TrimEnd("/"c)
        ' Like the point print, this passes an empty division.
        Dim oPrint As New RiverControl.RcPrintV2(lvMemberInfoLogis, "배송", txtMemberName.Text, strDivision, "", lvMemberInfoLogis.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        oPrint.sbPrintDocument()
    End Sub
#End Region


#Region " 메시지 "
    ''' <summary>
    ''' A new message date range reloads the lists so the message list follows the picker.
    ''' </summary>
    Private Sub dtpMemberInfoTalk_DateValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpMemberInfoTalk.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub lvMemberInfoTalk_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvMemberInfoTalk.DoubleClick
        Call sbTalkDetail()
    End Sub

    Private Sub btnMemberTalkDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberTalkDetail.Click
        Call sbTalkDetail()
    End Sub

    ''' <summary>
    ''' Shared by the detail button and a double-click on the message list.
    ''' </summary>
    Private Sub sbTalkDetail()
        If lvMemberInfoTalk.SelectedItems.Count() = 0 Then
            ShowMsg("메시지 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The message key is read from the selected row's "Idx" value through the list's
        ' fnSelectKey.
        Dim intTalkKey As Integer = lvMemberInfoTalk.fnSelectKey("Idx")

        Try
            ' A SendDiv of "S" or "M" opens the SMS detail form. Any other value opens the talk
            ' detail form.
            If lvMemberInfoTalk.fnSelectKey("SendDiv") = "S" Or lvMemberInfoTalk.fnSelectKey("SendDiv") = "M" Then
                ' Both forms receive a year-month string taken from the message picker's start
                ' date in yyyyMM form. A start date in March, for example, gives a string ending
                ' in "03". A value CDate cannot parse throws into the Catch.
                Dim strYearMonth As String = CDate(dtpMemberInfoTalk.fnGetStartDate).ToString("yyyyMM")
                Dim oForm As New frmSmsDetail(intTalkKey, strYearMonth)
                ' The OK branch is empty, so closing this dialog never triggers a reload.
                Select Case oForm.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                End Select
            Else
                Dim strYearMonth As String = CDate(dtpMemberInfoTalk.fnGetStartDate).ToString("yyyyMM")
                Dim oForm As New frmTalkDetail(intTalkKey, strYearMonth)
                oForm.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberTalkExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberTalkExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvMemberInfoTalk, txtMemberName.Text & "_메시지", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberTalkPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberTalkPrint.Click
        ' Message printing uses the date picker's print date as the division text.
        Dim oPrint As New RiverControl.RcPrintV2(lvMemberInfoTalk, "메시지", txtMemberName.Text, dtpMemberInfoTalk.fnGetPrintDate, "", lvMemberInfoTalk.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        oPrint.sbPrintDocument()
    End Sub
#End Region


#Region " 통화 "
    ''' <summary>
    ''' Same selection pattern as the delivery list, but for call rows keyed by "CallKey".
    ''' </summary>
    Private Sub lvMemberCall_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvMemberInfoCall.SelectedIndexChanged
        If lvMemberInfoCall.SelectedItems.Count() = 0 Then
            intMemberDataKey = 0
        Else
            Try
                intMemberDataKey = CType(RiverControl.RcCode.fnCtype(lvMemberInfoCall.SelectedItems(0).Tag), RiverControl.RcCode).fnCodeRow("CallKey")
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Changing the call date range reloads the lists.
    ''' </summary>
    Private Sub dtpMemberCallDate_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberCallDate.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub btnMemberCallModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberCallModify.Click
        Call sbMemberCallModify()
    End Sub

    Private Sub lvMemberCall_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMemberInfoCall.DoubleClick
        Call sbMemberCallModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the call list.
    ''' </summary>
    Private Sub sbMemberCallModify()
        ' The call key is cleared before it is re-read, so a missing or failed selection stops
        ' here.
        intMemberDataKey = 0
        lvMemberCall_SelectedIndexChanged(Nothing, Nothing)
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 통화 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The modify form gets the member and call keys. The lists are reloaded only when that
        ' form closes with OK.
        Dim oFrm As New frmMemberCallModify(intMemberKey, intMemberDataKey)
        If oFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberCallExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberCallExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvMemberInfoCall, txtMemberName.Text & "_통화", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberCallPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberCallPrint.Click
        Dim oPrint As New RiverControl.RcPrintV2(lvMemberInfoCall, "통화", txtMemberName.Text, dtpMemberCallDate.fnGetPrintDate, "", lvMemberInfoCall.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        oPrint.sbPrintDocument()
    End Sub
#End Region


#Region " 파일 "
    ''' <summary>
    ''' Same selection pattern again, for document rows keyed by "FileKey".
    ''' </summary>
    Private Sub lvMemberInfoFile_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvMemberInfoFile.SelectedIndexChanged
        If lvMemberInfoFile.SelectedItems.Count() = 0 Then
            intMemberDataKey = 0
        Else
            Try
                intMemberDataKey = CType(RiverControl.RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag), RiverControl.RcCode).fnCodeRow("FileKey")
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the keyword box and clicking the keyword button both reload the lists
    ''' through the same two steps.
    ''' </summary>
    Private Sub txtMemberFileKeyword_KeyEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtMemberFileKeyword.KeyEnter
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub btnMemberFileKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFileKeyword.Click
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub btnMemberFileAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFileAdd.Click
        ' A third argument of 0 adds a new document, with the parent form passed as the first
        ' argument. The modify button passes the selected file key instead.
        If fnMemberFileAdd(Me.ParentForm, intMemberKey, 0) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberFileModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFileModify.Click
        ' The file key is cleared before it is re-read, so an empty selection or a failed Tag
        ' conversion is rejected below.
        intMemberDataKey = 0
        lvMemberInfoFile_SelectedIndexChanged(Nothing, Nothing)
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If fnMemberFileAdd(Me.ParentForm, intMemberKey, intMemberDataKey) = True Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberFileDownload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberFileDownload.Click
        Call sbFileDownload()
    End Sub

    Private Sub lvMemberInfoFile_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMemberInfoFile.DoubleClick
        Call sbFileDownload()
    End Sub

    ''' <summary>
    ''' Shared by the download button and a double-click on the file list. It relies on
    ''' intMemberDataKey having been set by the file selection handler.
    ''' </summary>
    Private Sub sbFileDownload()
        If intMemberDataKey = 0 Or lvMemberInfoFile.SelectedItems.Count = 0 Then
            ShowMsg("다운로드 받을 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim strFileName As String = CType(RiverControl.RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag), RiverControl.RcCode).fnCode("DocFileName").ToString
            ' The stored file size is converted into an Integer. A value outside Integer range
            ' throws and is reported by the Catch.
            Dim lngFileSize As Integer = CType(RiverControl.RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag), RiverControl.RcCode).fnCode("DocFileSize")
            ' The download gets the file key together with the file's stored name and size.
            fnMemberFileDownload(intMemberDataKey, strFileName, lngFileSize)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberFileRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFileRemove.Click
        If intMemberDataKey = 0 Or lvMemberInfoFile.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Select Case ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                            "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            Case Windows.Forms.DialogResult.No
                Exit Sub
        End Select

        ' The stored file name is read from the selected row and passed to the removal together
        ' with the key.
        Dim strFileName As String = CType(RiverControl.RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag), RiverControl.RcCode).fnCode("DocFileName").ToString
        If fnMemberFileRemove(intMemberDataKey, strFileName) = True Then
            ' A successful removal is logged as a delete work record against the member before the
            ' keys are cleared and the lists reloaded.
            fnAddWorking(WORK_DELETE, "회원 파일 삭제", intMemberKey, 0, 0, 0, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberFileExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFileExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvMemberInfoFile, txtMemberName.Text & "_문서", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFilePrint.Click
        Dim strDivision As String = ""
        strDivision = strDivision.Trim.TrimEnd("/"c)
        Dim oPrint As New RiverControl.RcPrintV2(lvMemberInfoFile, "문서", txtMemberName.Text, strDivision, "", lvMemberInfoFile.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        oPrint.sbPrintDocument()
    End Sub
#End Region


#Region " 메모 스플릿터 조절 "
    ''' <summary>
    ''' In view mode "A", a base panel narrower than 1102 pixels hides the tag and friend panels. At
    ''' 1102 or wider they reappear, each only if its menu-use flag is True. A width of 1101 hides
    ''' both; 1102 restores them.
    ''' </summary>
    Private Sub pnlBase_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlBase.SizeChanged
        If My.Settings.CONFIG_MEMBERINFO_VIEW_MODE = "A" Then
            If pnlBase.Width < 1102 Then
                If pnlMemberTagMain.Visible = True Or pnlMemberFriendMain.Visible = True Then
                    pnlMemberTagMain.Visible = False
                    pnlMemberFriendMain.Visible = False
                End If
            Else
                ' Restoring is only attempted while the tag panel is hidden. The friend panel's
                ' visibility is decided inside that same branch.
                If pnlMemberTagMain.Visible = False Then
                    If VARS_MENUUSE.VARS_USE_TAG_TF = True Then pnlMemberTagMain.Visible = True
                    If VARS_MENUUSE.VARS_USE_FRIEND_TF = True Then pnlMemberFriendMain.Visible = True
                End If
            End If
        End If

        ' In every view mode, the memo panel is stretched to 8 pixels above the base panel's
        ' bottom. A base height of 616 with the memo at Y 184 gives a memo height of 424.
        pnlMemberMemo.Size = New Size(pnlMemberMemo.Width, pnlBase.Height - pnlMemberMemo.Location.Y - 8)
    End Sub

    Private Sub Splitter1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseEnter
        ' Highlights the splitter while the mouse is over it. MouseLeave restores the gray.
        Splitter1.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseLeave
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    ''' <summary>
    ''' Ignored until FORM_LOAD_COMPLETE_TF is True, so layout changes made during loading do not
    ''' clamp or save anything.
    ''' </summary>
    Private Sub Splitter2_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter2.SplitterMoved
        If FORM_LOAD_COMPLETE_TF = True Then
            ' The base panel height is capped at 616. Dragging it to 700 resets it to 616 and
            ' shows image 0; any height at or below 616 is kept and shows image 1.
            If pnlBase.Size.Height <= 616 Then
                btnExpand.ImageIndex = 1
            Else
                pnlBase.Size = New Size(pnlBase.Size.Width, 616)
                btnExpand.ImageIndex = 0
            End If

            ' Only view mode "A" saves the resulting height to settings, and it saves immediately.
            If My.Settings.CONFIG_MEMBERINFO_VIEW_MODE = "A" Then
                My.Settings.CONFIG_MEMBERINFO_BASE_SIZE = pnlBase.Size.Height
                My.Settings.Save()
            End If
        End If
    End Sub

    Private Sub Splitter2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter2.MouseEnter
        Splitter2.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter2.MouseLeave
        Splitter2.BackColor = Color.FromArgb(180, 180, 180)
    End Sub
#End Region


#Region " 회원 정보 "
    ''' <summary>
    ''' These filter handlers take no parameters; Visual Basic still lets them handle the events.
    ''' Each one zeroes intDisplayDataKey and reloads, so the lists follow the new filter.
    ''' </summary>
    Private Sub chkProductStatusTF_CheckedChanged() Handles chkProductStatusTF.CheckedChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub chkMemberInfoRent_CheckedChanged() Handles chkMemberInfoRent.CheckedChanged
        ' The paired date picker is enabled only while its checkbox is checked. The same pattern
        ' is used for each checkbox and picker pair below.
        dtpMemberInfoRent.Enabled = chkMemberInfoRent.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoRent_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoRent.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub chkMemberInfoPayNew_CheckedChanged() Handles chkMemberInfoPayNew.CheckedChanged
        dtpMemberInfoPayNew.Enabled = chkMemberInfoPayNew.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoPayNew_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoPayNew.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

#Region " 판매정보변경 "
    ''' <summary>
    ''' Filters under the sales-info heading follow the same reload pattern.
    ''' </summary>
    Private Sub chkRentStatusTF_CheckedChanged() Handles chkRentStatusTF.CheckedChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub chkPayNewTF_CheckedChanged() Handles chkPayNewTF.CheckedChanged
        dtpPayNew.Enabled = chkPayNewTF.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpPayNew_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpPayNew.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub chkSaleContainTF_CheckedChanged() Handles chkSaleContainTF.CheckedChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

#End Region

    Private Sub chkMemberInfoPayment_CheckedChanged() Handles chkMemberInfoPayment.CheckedChanged
        dtpMemberInfoPayment.Enabled = chkMemberInfoPayment.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoPayment_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoPayment.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub cboProductType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProductType.SelectedIndexChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

#Region " 상담 "
    ''' <summary>
    ''' The reservation and counsel checkboxes each gate their own date picker.
    ''' </summary>
    Private Sub chkMemberInfoReserve_CheckedChanged() Handles chkMemberInfoReserve.CheckedChanged
        dtpMemberInfoReserve.Enabled = chkMemberInfoReserve.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoReserve_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoReserve.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub chkMemberInfoCounsel_CheckedChanged() Handles chkMemberInfoCounsel.CheckedChanged
        dtpMemberInfoCounsel.Enabled = chkMemberInfoCounsel.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoCounsel_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoCounsel.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub
#End Region

#Region " 출석 "
    Private Sub chkAttendTF_CheckedChanged() Handles chkAttendTF.CheckedChanged
        dtpAttendDate.Enabled = chkAttendTF.Checked
        ' Checking attendance enables the view selector. Unchecking first checks it and then
        ' disables it, so it stays fixed on that option while attendance filtering is off.
        If chkAttendTF.Checked = True Then
            rsAttendView.Enabled = True
        Else
            rsAttendView.Checked = True
            rsAttendView.Enabled = False
        End If
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpAttendDate_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpAttendDate.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub
#End Region

#Region " 포인트 "
    ''' <summary>
    ''' The point and delivery filters below repeat the checkbox-gates-picker pattern.
    ''' </summary>
    Private Sub chkMemberInfoPoint_CheckedChanged() Handles chkMemberInfoPoint.CheckedChanged
        dtpMemberInfoPoint.Enabled = chkMemberInfoPoint.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoPoint_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoPoint.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub
#End Region

#Region " 배송 "
    Private Sub chkMemberInfoLogis_CheckedChanged() Handles chkMemberInfoLogis.CheckedChanged
        dtpMemberInfoLogis.Enabled = chkMemberInfoLogis.Checked
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    Private Sub dtpMemberInfoLogis_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberInfoLogis.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub
#End Region

#End Region


#Region " 메모 "
    ''' <summary>
    ''' Nothing happens until a member is loaded. The memo is enlarged for editing only when its
    ''' panel is not docked.
    ''' </summary>
    Private Sub txtMemberMemo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMemberMemo.GotFocus
        If intMemberKey = 0 Then Exit Sub
        If pnlMemberMemo.Dock = DockStyle.None Then
            ' Y starts at 192, gains 40 when the plan panel is visible and loses 56 when the photo
            ' feature is off. With the plan shown and photos off, that is 192 + 40 - 56 = 176.
            pnlMemberMemo.Location = New Point(16, (192 + IIf(pnlMemberPlan.Visible = True, 40, 0)) - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
            ' The memo is widened to 440 and made 48 pixels shorter than the modify panel that is
            ' shown behind it.
            pnlMemberMemo.Size = New Size(440, pnlMemberMemoModify.Size.Height - 48)
            pnlMemberMemoModify.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles leaving both the memo box and the save button, so moving focus between the two does
    ''' not count as leaving the memo.
    ''' </summary>
    Private Sub txtMemberMemo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMemberMemo.Leave, btnMemoSave.Leave
        If DesignMode = False AndAlso intMemberKey > 0 Then
            ' When focus has gone to the save button or back to the memo, the whole method exits,
            ' so no save prompt appears and the memo panel stays enlarged.
            If btnMemoSave.Focused = True Or txtMemberMemo.Focused = True Then Exit Sub    '저장버튼 focus 상태이면 종료
            If blnMemberMemoModifyTF = True Then                                      '수정 상태이면
                ' On Yes, the save is run by clicking the save button in code. On No, the edited
                ' text is left in the box unsaved.
                If ShowMsg("회원 메모가 변경되었습니다. 수정된 메모를 저장하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                    btnMemoSave.PerformClick()                               '메모 저장
                End If
            End If
        End If

        ' The panel is shrunk back with the layout used when focus arrives, but 8 pixels further
        ' left and up: X 8, Y from 184 with the same plan and photo offsets, width 192, and height
        ' down to 8 pixels above the base panel's bottom.
        If pnlMemberMemo.Dock = DockStyle.None Then
            pnlMemberMemo.Location = New Point(8, (184 + IIf(pnlMemberPlan.Visible = True, 40, 0)) - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
            pnlMemberMemo.Size = New Size(192, pnlBase.Height - pnlMemberMemo.Location.Y - 8)
            pnlMemberMemoModify.Visible = False
        End If
    End Sub

    Private Sub txtMemberMemo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMemberMemo.TextChanged
        ' Text changes with no member loaded are ignored.
        If intMemberKey = 0 Then Exit Sub

        ' The "modified" styling is applied only on the first change, because the flag is set True
        ' in the same step. Changes made while BackgroundWorker2 is busy do not mark the memo as
        ' modified.
        If blnMemberMemoModifyTF = False And BackgroundWorker2.IsBusy = False Then
            blnMemberMemoModifyTF = True
            txtMemoStatus.Text = "(수정중)"
            txtMemoStatus.ForeColor = Color.OrangeRed
            pnlMemberMemo.fnSetOutLineColor = Color.Crimson
            ' The outline color is changed through fnSetOutLineColor, and Invalidate forces the
            ' memo panel to repaint with it.
            pnlMemberMemo.Invalidate()
            pnlMemberMemoModify.fnSetOutLineColor = Color.Crimson
            pnlMemberMemoModify.fnSetGradientColor = Color.LavenderBlush
        End If
    End Sub

    Private Sub txtMemberMemo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMemberMemo.KeyPress
    End Sub

    Private Sub txtMemberMemo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMemberMemo.KeyDown
        ' Ctrl+S saves by clicking the save button in code, so it follows the same save path as
        ' the button.
        If e.Control = True And e.KeyCode = Keys.S Then     'ctrl+s : 메모 저장
            btnMemoSave.PerformClick()                               '메모 저장
        End If
    End Sub
#End Region


    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        ' The expand limit is the control's own height, capped at 616. A control 500 pixels tall
        ' gives a limit of 500; one 800 tall gives 616.
        Dim intMaxSize As Integer = Me.Size.Height
        If intMaxSize < 616 Then
            intMaxSize = Me.Size.Height
        Else
            intMaxSize = 616
        End If

        ' This toggles the base panel: at or above the limit it collapses to 328 and shows image
        ' 1, otherwise it grows to the limit and shows image 0. The splitter handler uses the same
        ' image numbers.
        If pnlBase.Size.Height >= intMaxSize Then
            pnlBase.Size = New Size(pnlBase.Size.Width, 328)
            btnExpand.ImageIndex = 1
        Else
            pnlBase.Size = New Size(pnlBase.Size.Width, intMaxSize)
            btnExpand.ImageIndex = 0
        End If
    End Sub

    Private Sub btnSummaryLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSummaryLoad.Click
        ' Reloads the summary through update_info_summary rather than update_info_detail, and
        ' leaves intDisplayDataKey unchanged.
        update_info_summary()
    End Sub

    ''' <summary>
    ''' Handler signature that carries a single display key value.
    ''' </summary>
    Public Delegate Sub MemberLoadCompleteEventHandler(ByVal intDisplayKey As Integer)
    ''' <summary>
    ''' Handler signature that carries a member key and a phone number string.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String)

End Class
