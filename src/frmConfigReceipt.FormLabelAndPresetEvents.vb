' Handles the receipt output settings dialog. Saving pushes or removes a per-user watermark image
' over FTP. Two list views manage print forms and labels through child dialogs and stored
' procedures, preset buttons fill receipt check boxes, and check-box events enable or clear the
' controls that depend on them. The intKey field carries the selected row's form key from either
' list's selection handler to every detail, modify, delete and reorder handler, so the two lists
' share one selection. The watermark picker records a pending change in blnNewTranWaterMarkTF and
' the local path in the text box Tag, and sbDocUpdate reads both later.
Imports RiverControl
Imports FluentFTP
Imports System.IO

Partial Public Class frmConfigReceipt
    Inherits frm00ShowDialog

#Region " 전역변수 "
#End Region

    '화면 업데이트
    Private Sub sbDocUpdate()
        ' Connects to the FTP server with the stored credentials and applies any pending watermark
        ' change. When the status is Success it logs the work, informs the user and closes the
        ' dialog with OK. Any exception goes to fnErrorReport, and the Finally block hides the
        ' progress bar and restores the cursor on every path.
        Try
            '이벤트 헨들러 구성
            Dim progress As Action(Of FtpProgress) = Sub(ByVal r As FtpProgress)
                                                         ' A finished transfer sets the bar straight to 100.
                                                         If r.Progress = 100 Then
                                                             ProgressBar.Value = 100
                                                             ProgressBar.Invalidate()
                                                         Else
                                                             ' Clamps the percentage into 0–100 and converts it
                                                             ' with CInt, which rounds, so 57.8 becomes 58 and a
                                                             ' negative report becomes 0.
                                                             ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(r.Progress)))
                                                             ProgressBar.Invalidate()
                                                         End If
                                                     End Sub

            Dim Status As FtpStatus
            ' The wait cursor and the visible bar stay until the Finally block below resets them.
            Me.Cursor = Cursors.WaitCursor
            Me.ProgressBar.Visible = True
            Me.ProgressBar.Invalidate()

            ' Using disposes the client when the block ends, even if an upload throws.
            Using ftp As FtpClient = New FtpClient(FtpHostname, FtpPort, FtpUsername, FtpPassword)
                ftp.Connect()

                ' The server is touched only when the watermark button was used; both picking and
                ' clearing an image set this flag.
                If blnNewTranWaterMarkTF = True Then
                    ' A non-empty file name means upload; an empty one means the image was
                    ' cleared, so the remote copy is deleted instead.
                    If txtTranWatermarkImage.Text.Length > 0 Then
                        ' Uploads from the full local path kept in Tag into a folder named by the
                        ' last digit of the user key, so user key 1234 targets FtpWorkDir &
                        ' "image/4/wmt_1234.jpg". An existing file is overwritten, missing remote
                        ' folders are created, nothing is verified and progress feeds the bar.
                        Status = ftp.UploadFile(CStr(txtTranWatermarkImage.Tag), FtpWorkDir & "image/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/wmt_" & CStr(VARS_LOGIN_USER_KEY) & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)
                    Else
                        ' Deletion errors, such as the file not existing, are ignored and counted
                        ' as success, so clearing an image does not block saving.
                        Try
                            ftp.DeleteFile(FtpWorkDir & "image/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/wmt_" & CStr(VARS_LOGIN_USER_KEY) & ".jpg")
                        Catch ex As Exception
                            'do nothing
                        End Try
                        Status = FtpStatus.Success
                    End If
                End If

                ' Success logs the change through fnAddWorking and returns OK to whoever opened
                ' this dialog; Failed only shows a retry message and leaves DialogResult unset.
                If Status = FtpStatus.Success Then
                    fnAddWorking(WORK_RUN, "[설정] 출력물 설정 변경", 0, 0, 0, 0, False)
                    ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
                    Me.DialogResult = DialogResult.OK
                ElseIf Status = FtpStatus.Failed Then
                    ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen folder into txtKsNetSignPath; cancelling the dialog leaves the current
    ''' text unchanged.
    ''' </summary>
    Private Sub btnKsNetSignPath_Click(sender As Object, e As EventArgs) Handles btnKsNetSignPath.Click
        Dim FolderBrowserDialog1 As New FolderBrowserDialog()
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtKsNetSignPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

#Region " 폼 조작 "

    ''' <summary>
    ''' Stores the selected form's key in intKey, which the label list also writes; an empty
    ''' selection resets it to 0, which the other handlers treat as nothing selected.
    ''' </summary>
    Private Sub lvForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvForm.SelectedIndexChanged
        '선택된 아이템이 없을 경우
        If lvForm.SelectedItems.Count = 0 Then
            intKey = 0
            Exit Sub
        End If

        Try
            ' The key comes from the row's Tag, converted with RcCode.fnCtype and read from its
            ' FormKey column; a failed conversion is reported and leaves intKey at its previous
            ' value.
            intKey = CInt(RcCode.fnCtype(lvForm.SelectedItems(0).Tag).fnCodeRow("FormKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '폼 추가 버튼 클릭 이벤트
    Private Sub btnFormAdd_Click(sender As Object, e As EventArgs) Handles btnFormAdd.Click
        Try
            ' Argument 1 is what the form handlers pass to the add and share dialogs, while the
            ' label handlers pass 2.
            Dim frmParameter As New frmConfigFormAdd(1)

            If frmParameter.ShowDialog() = DialogResult.OK Then
                '자료 다시 읽기
                update_form()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The button and the double-click both route to sbFormDetail, so they share one guard and one
    ''' reload path.
    ''' </summary>
    Private Sub btnFormDetail_Click(sender As Object, e As EventArgs) Handles btnFormDetail.Click
        sbFormDetail()
    End Sub

    Private Sub lvForm_DoubleClick(sender As Object, e As EventArgs) Handles lvForm.DoubleClick
        sbFormDetail()
    End Sub

    ''' <summary>
    ''' Opens frmConfigFormReceipt on the selected key and reloads the form list when it returns OK;
    ''' with intKey at 0 it only warns.
    ''' </summary>
    Private Sub sbFormDetail()
        '선택된 값이 없다면
        If intKey = 0 Then
            ShowMsg("수정할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmParameter As New frmConfigFormReceipt(intKey)
            If frmParameter.ShowDialog() = DialogResult.OK Then
                update_form()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '폼 수정 버튼 클릭 이벤트
    Private Sub btnFormModify_Click(sender As Object, e As EventArgs) Handles btnFormModify.Click

        If intKey = 0 Then
            '선택된 값이 없다면
            ShowMsg("수정할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            Try
                ' Reuses the add dialog in form mode; setting intFormKey before ShowDialog points
                ' it at the existing form.
                Dim frmParameter As New frmConfigFormAdd(1)
                frmParameter.intFormKey = intKey

                If frmParameter.ShowDialog() = DialogResult.OK Then
                    '자료 다시 읽기
                    update_form()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If

    End Sub

    '폼 삭제 버튼 클릭 이벤트
    Private Sub btnFormRemove_Click(sender As Object, e As EventArgs) Handles btnFormRemove.Click
        '선택된 값이 없다면
        If intKey = 0 Then
            ShowMsg("삭제할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Any answer other than No proceeds, because the test is against No rather than for Yes.
        If ShowMsg("선택한 폼을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> DialogResult.No Then
            '삭제를 선택하였다면 정보를 삭제한다.
            Try
                Me.Cursor = Cursors.WaitCursor

                ' VB array bounds are inclusive, so sqlParameter(1) holds exactly the two
                ' parameters filled below.
                Dim sqlParameter(1) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@FormKey", intKey)

                ' The procedure's scalar result is treated as a row count; anything above zero
                ' means the delete happened.
                Dim intRowCount As Integer = fnGetExecProcScalar(SV_MAIN, "CS_FROM_DELETE", sqlParameter)

                If intRowCount > 0 Then
                    ' Clearing intKey before the reload stops later buttons from acting on the
                    ' deleted key.
                    intKey = 0
                    fnAddWorking(WORK_DELETE, "[설정] 폼 삭제", 0, 0, 0, 0, False)
                    ShowMsg("선택한 폼이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_form()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If

    End Sub

    '폼 공유추가 클릭 이벤트
    Private Sub btnFormAddShare_Click(sender As Object, e As EventArgs) Handles btnFormAddShare.Click
        Try
            ' Share dialog in form mode (1); the list is reloaded only when it returns OK.
            Dim frmParameter As New frmConfigFormAddShare(1)
            If frmParameter.ShowDialog() = DialogResult.OK Then
                '자료 다시 읽기
                update_form()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected form up one place by asking CS_FORM_UPDATE_SWAP to swap its key with the
    ''' row above. Requiring a selected row as well as a non-zero intKey keeps SelectedItems(0)
    ''' valid even when intKey was last set from the label list.
    ''' </summary>
    Private Sub btnGroupUp_Click(sender As Object, e As EventArgs) Handles btnGroupUp.Click
        '선택된 값이 없다면
        If intKey = 0 Or lvForm.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intTmpKey As Integer = 0

            ' The top row has no neighbour above, so index 0 does nothing; a row at index 3 swaps
            ' with the row at index 2 and the list is then reloaded.
            If lvForm.SelectedItems(0).Index > 0 Then
                intTmpKey = CInt(RcCode.fnCtype(lvForm.Items(lvForm.SelectedItems(0).Index - 1).Tag).fnCodeRow("FormKey"))
                '항목을 변경해준다.
                Dim sqlParameter(2) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@Key1", intKey)
                sqlParameter(2) = New SqlClient.SqlParameter("@Key2", intTmpKey)

                ' The returned scalar is ignored; the result shows only in the reloaded order.
                fnGetExecProcScalar(SV_MAIN, "CS_FORM_UPDATE_SWAP", sqlParameter)
                update_form()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of btnGroupUp_Click that works toward the row below.
    ''' </summary>
    Private Sub btnGroupDown_Click(sender As Object, e As EventArgs) Handles btnGroupDown.Click
        '선택된 값이 없다면
        If intKey = 0 Or lvForm.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intTmpKey As Integer = 0

            ' The last row, at index Count - 1, has nothing below it and is left alone; with 5
            ' rows, index 4 does nothing and index 2 swaps with index 3.
            If lvForm.SelectedItems(0).Index < lvForm.Items.Count - 1 Then
                intTmpKey = CInt(RcCode.fnCtype(lvForm.Items(lvForm.SelectedItems(0).Index + 1).Tag).fnCodeRow("FormKey"))
                '항목을 변경해준다.
                Dim sqlParameter(2) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@Key1", intKey)
                sqlParameter(2) = New SqlClient.SqlParameter("@Key2", intTmpKey)

                fnGetExecProcScalar(SV_MAIN, "CS_FORM_UPDATE_SWAP", sqlParameter)
                update_form()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region " 라벨 조작 "

    ''' <summary>
    ''' Works like the form list's handler: writes this list's FormKey into the shared intKey, or 0
    ''' when nothing is selected.
    ''' </summary>
    Private Sub lvLabel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvLabel.SelectedIndexChanged
        '선택된 아이템이 없을 경우
        If lvLabel.SelectedItems.Count = 0 Then
            intKey = 0
            Exit Sub
        End If

        Try
            intKey = CInt(RcCode.fnCtype(lvLabel.SelectedItems(0).Tag).fnCodeRow("FormKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnLabelAdd_Click(sender As Object, e As EventArgs) Handles btnLabelAdd.Click
        Try
            ' Label mode of the add dialog uses argument 2; the label list is reloaded on OK.
            Dim frmParameter As New frmConfigFormAdd(2)

            If frmParameter.ShowDialog() = DialogResult.OK Then
                '자료 다시 읽기
                update_label()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnLabelDetail_Click(sender As Object, e As EventArgs) Handles btnLabelDetail.Click
        sbLabelDetail()
    End Sub

    Private Sub lvLabel_DoubleClick(sender As Object, e As EventArgs) Handles lvLabel.DoubleClick
        sbLabelDetail()
    End Sub

    ''' <summary>
    ''' Labels open the same frmConfigFormReceipt editor as forms, keyed by intKey, and reload the
    ''' label list on OK.
    ''' </summary>
    Private Sub sbLabelDetail()
        '선택된 값이 없다면
        If intKey = 0 Then
            ShowMsg("수정할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmParameter As New frmConfigFormReceipt(intKey)
            If frmParameter.ShowDialog() = DialogResult.OK Then
                update_label()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnLabelModify_Click(sender As Object, e As EventArgs) Handles btnLabelModify.Click
        '선택된 값이 없다면
        If intKey = 0 Then
            ShowMsg("수정할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            Try
                ' Add dialog in label mode with intFormKey preset, so it edits the selected label.
                Dim frmParameter As New frmConfigFormAdd(2)
                frmParameter.intFormKey = intKey

                If frmParameter.ShowDialog() = DialogResult.OK Then
                    '자료 다시 읽기
                    update_label()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnLabelRemove_Click(sender As Object, e As EventArgs) Handles btnLabelRemove.Click
        '선택된 값이 없다면
        If intKey = 0 Then
            ShowMsg("삭제할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Uses the same confirmation and CS_FROM_DELETE call as form deletion, differing only in
        ' the log text and the list that is reloaded.
        If ShowMsg("선택한 라벨을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> DialogResult.No Then
            '삭제를 선택하였다면 정보를 삭제한다.
            Try
                Me.Cursor = Cursors.WaitCursor

                Dim sqlParameter(1) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@FormKey", intKey)

                Dim intRowCount As Integer = fnGetExecProcScalar(SV_MAIN, "CS_FROM_DELETE", sqlParameter)

                If intRowCount > 0 Then
                    intKey = 0
                    fnAddWorking(WORK_DELETE, "[설정] 라벨 삭제", 0, 0, 0, 0, False)
                    ShowMsg("선택한 라벨이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_label()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If

    End Sub

    '라벨 공유추가 클릭 이벤트
    Private Sub btnLabelAddShare_Click(sender As Object, e As EventArgs) Handles btnLabelAddShare.Click
        Try
            ' Share dialog in label mode (2).
            Dim frmParameter As New frmConfigFormAddShare(2)
            If frmParameter.ShowDialog() = DialogResult.OK Then
                '자료 다시 읽기
                update_label()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected label with the one above through CS_FORM_UPDATE_SWAP, the same procedure
    ''' used for forms; the top label stays put.
    ''' </summary>
    Private Sub btnLabelUp_Click(sender As Object, e As EventArgs) Handles btnLabelUp.Click
        '선택된 값이 없다면
        If intKey = 0 Or lvLabel.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intTmpKey As Integer = 0

            If lvLabel.SelectedItems(0).Index > 0 Then
                intTmpKey = CInt(RcCode.fnCtype(lvLabel.Items(lvLabel.SelectedItems(0).Index - 1).Tag).fnCodeRow("FormKey"))
                '항목을 변경해준다.
                Dim sqlParameter(2) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@Key1", intKey)
                sqlParameter(2) = New SqlClient.SqlParameter("@Key2", intTmpKey)

                fnGetExecProcScalar(SV_MAIN, "CS_FORM_UPDATE_SWAP", sqlParameter)
                update_label()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected label with the one below; the last label stays put.
    ''' </summary>
    Private Sub btnLabelDown_Click(sender As Object, e As EventArgs) Handles btnLabelDown.Click
        '선택된 값이 없다면
        If intKey = 0 Or lvLabel.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intTmpKey As Integer = 0

            If lvLabel.SelectedItems(0).Index < lvLabel.Items.Count - 1 Then
                intTmpKey = CInt(RcCode.fnCtype(lvLabel.Items(lvLabel.SelectedItems(0).Index + 1).Tag).fnCodeRow("FormKey"))
                '항목을 변경해준다.
                Dim sqlParameter(2) As SqlClient.SqlParameter

                sqlParameter(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                sqlParameter(1) = New SqlClient.SqlParameter("@Key1", intKey)
                sqlParameter(2) = New SqlClient.SqlParameter("@Key2", intTmpKey)

                fnGetExecProcScalar(SV_MAIN, "CS_FORM_UPDATE_SWAP", sqlParameter)
                update_label()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


#End Region

#Region " 프리셋 관련 "

    ''' <summary>
    ''' Reset and Preset1 set the same check states and differ only in the number stored in
    ''' intTranReceiptPreset, which records which button filled the boxes.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        intTranReceiptPreset = 0 'Reset 사용자입력
        chkSplitPrintTF.Checked = True '영수증+세금계산서 분리출력
        chkPrintItemAddrTF.Checked = True '영수증-사업자등록증 주소
        chkPrintItemPayDateTF.Checked = True '영수증-결제데이터 출력
        chkPrintItemValidDateTF.Checked = False '영수증-할부개월수 출력
        chkPrintItemSellerBankTF.Checked = False '영수증-수수료 출력
    End Sub
    Private Sub btnPreset1_Click(sender As Object, e As EventArgs) Handles btnPreset1.Click
        intTranReceiptPreset = 1  'Preset1 입력
        chkSplitPrintTF.Checked = True '영수증+세금계산서 분리출력
        chkPrintItemAddrTF.Checked = True '영수증-사업자등록증 주소
        chkPrintItemPayDateTF.Checked = True '영수증-결제데이터 출력
        chkPrintItemValidDateTF.Checked = False '영수증-할부개월수 출력
        chkPrintItemSellerBankTF.Checked = False '영수증-수수료 출력
    End Sub
    ''' <summary>
    ''' Preset2 turns off split printing and the address, and turns on the three remaining items.
    ''' </summary>
    Private Sub btnPreset2_Click(sender As Object, e As EventArgs) Handles btnPreset2.Click
        intTranReceiptPreset = 2 'Preset2 입력
        chkSplitPrintTF.Checked = False '영수증+세금계산서 분리출력
        chkPrintItemAddrTF.Checked = False '영수증-사업자등록증 주소
        chkPrintItemPayDateTF.Checked = True '영수증-결제데이터 출력
        chkPrintItemValidDateTF.Checked = True '영수증-할부개월수 출력
        chkPrintItemSellerBankTF.Checked = True '영수증-수수료 출력
    End Sub
    ''' <summary>
    ''' Preset3 matches Preset2 except that chkPrintItemValidDateTF is left unchecked.
    ''' </summary>
    Private Sub btnPreset3_Click(sender As Object, e As EventArgs) Handles btnPreset3.Click
        intTranReceiptPreset = 3  'Preset3 입력
        chkSplitPrintTF.Checked = False '영수증+세금계산서 분리출력
        chkPrintItemAddrTF.Checked = False '영수증-사업자등록증 주소
        chkPrintItemPayDateTF.Checked = True '영수증-결제데이터 출력
        chkPrintItemValidDateTF.Checked = False '영수증-할부개월수 출력
        chkPrintItemSellerBankTF.Checked = True '영수증-수수료 출력
    End Sub

#End Region

#Region " 거래내역 출력물 설정 "

    ''' <summary>
    ''' Toggles between picking and clearing: with no file name shown it opens the picker, otherwise
    ''' it clears the image. Both paths set blnNewTranWaterMarkTF, so sbDocUpdate later uploads or
    ''' deletes the remote watermark.
    ''' </summary>
    Private Sub btnOpenTranWatermarkImage_Click(sender As Object, e As EventArgs) Handles btnOpenTranWatermarkImage.Click
        Try
            If txtTranWatermarkImage.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                    ' FileInfo reads the size from disk. 819200 bytes is 800 × 1024, so a file of
                    ' exactly 800KB is accepted, and one byte more is refused without changing any
                    ' state.
                    Dim fi As FileInfo = New FileInfo(OpenFileDialog1.FileName)

                    '첨부파일 최대 크기 800KB
                    If fi.Length > 819200 Then
                        ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    Else
                        blnNewTranWaterMarkTF = True
                        ' Text shows only the file name, while Tag keeps the full path that the
                        ' upload reads.
                        txtTranWatermarkImage.Text = OpenFileDialog1.SafeFileName
                        txtTranWatermarkImage.Tag = OpenFileDialog1.FileName '파일경로 전역변수보관

                        btnOpenTranWatermarkImage.Text = "이미지삭제"
                    End If

                End If
            Else
                ' Clearing leaves Text empty, which sbDocUpdate reads as a request to delete the
                ' remote file.
                blnNewTranWaterMarkTF = True
                txtTranWatermarkImage.Text = ""
                txtTranWatermarkImage.Tag = ""

                btnOpenTranWatermarkImage.Text = "불러오기"
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

#Region " 영수증 "

    '자동 쿠폰적립
    Private Sub chkReceiptAutoCouponTF_CheckedChanged() Handles chkReceiptAutoCouponTF.CheckedChanged
        ' The coupon options panel is usable only while automatic coupons are checked.
        pnlReceiptAutoCouponTF.Enabled = chkReceiptAutoCouponTF.Checked
    End Sub
    '자동 쿠폰적립 타입 변경 이벤트
    Private Sub cboReceiptCouponCase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReceiptCouponCase.SelectedIndexChanged
        '콤보박스 아이템이 없을 경우 나가기.
        If cboReceiptCouponCase.Items.Count = 0 Then Exit Sub

        ' Keys 0 and 1 enable the value box and reset it to 0, for a percentage and a purchase
        ' amount respectively. Key 2 disables the box without resetting it, since its help text
        ' says a coupon is always issued.
        Select Case cboReceiptCouponCase.fnGetSelectedKey
            Case 0
                txtReceiptCouponCaseValue.Enabled = True
                txtReceiptCouponCaseValue.SetMoneyValue = "0"
                txtReceiptCouponCaseHelp.fnSetText = "1~99 사이의 % 확률을 입력하여 주세요."
            Case 1
                txtReceiptCouponCaseValue.Enabled = True
                txtReceiptCouponCaseValue.SetMoneyValue = "0"
                txtReceiptCouponCaseHelp.fnSetText = "쿠폰이 발행될 구매 금액을 입력하여 주세요."
            Case 2
                txtReceiptCouponCaseValue.Enabled = False
                txtReceiptCouponCaseHelp.fnSetText = "쿠폰이 무조건 발행됩니다."
        End Select
    End Sub

    '할인적용 방식 선택 이벤트
    Private Sub rdoSaleType_CheckedChanged() Handles rdoSaleType.CheckedChanged
        ' The rate and maximum boxes follow the radio button, and the fixed amount box takes the
        ' opposite state, so only one discount style is editable at a time.
        txtSaleRate.Enabled = rdoSaleType.Checked '할인율적용
        txtMaxSalePrice.Enabled = rdoSaleType.Checked '최대할인금액 
        txtSalePrice.Enabled = Not rdoSaleType.Checked '차감할인 금액
    End Sub

    Private Sub chkReceiptViewMemberTF_CheckedChanged() Handles chkReceiptViewMemberTF.CheckedChanged
        ' Unchecking clears as well as disables the pay-service and point boxes, so neither can
        ' stay checked while chkReceiptViewMemberTF is off.
        If chkReceiptViewMemberTF.Checked Then
            chkReceiptViewPayServiceTF.Enabled = True
            chkReceiptViewPointTF.Enabled = True
        Else
            chkReceiptViewPayServiceTF.Checked = False
            chkReceiptViewPointTF.Checked = False
            chkReceiptViewPayServiceTF.Enabled = False
            chkReceiptViewPointTF.Enabled = False
        End If
    End Sub
#End Region

#Region " 가맹점 키오스크 출력물 설정 "

    ''' <summary>
    ''' Applies the same dependency as the receipt member box to the kiosk set of check boxes.
    ''' </summary>
    Private Sub chkeReceiptViewMemberTF_CheckedChanged() Handles chkeReceiptViewMemberTF.CheckedChanged
        If chkeReceiptViewMemberTF.Checked Then
            chkeReceiptViewPayServiceTF.Enabled = True
            chkeReceiptViewPointTF.Enabled = True
        Else
            chkeReceiptViewPayServiceTF.Checked = False
            chkeReceiptViewPointTF.Checked = False
            chkeReceiptViewPayServiceTF.Enabled = False
            chkeReceiptViewPointTF.Enabled = False
        End If
    End Sub
    Private Sub chkeReceiptViewBarCodeTF_CheckedChanged() Handles chkeReceiptViewBarCodeTF.CheckedChanged
        ' The barcode type selector is editable only while barcode printing is checked.
        rseReceiptBarCodeType.Enabled = chkeReceiptViewBarCodeTF.Checked
    End Sub
#End Region

#Region " 가맹점 무인키오스크 영수증 바코드 "

    Private Sub chkKsPrintBarCodeTF_CheckedChanged() Handles chkKsPrintBarCodeTF.CheckedChanged
        ' Same pattern for the unattended kiosk receipt barcode type.
        rsKsPrintBarCodeType.Enabled = chkKsPrintBarCodeTF.Checked
    End Sub

#End Region

End Class
