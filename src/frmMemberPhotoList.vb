' Shows one member's photo history: it loads the member's number and name, lists photo tiles
' filtered by registration date and an importance flag, and previews one photo at a time in a
' large picture box. Selecting a tile, or any reload, which selects the first row, stores that
' photo's key in intPhotoKey, downloads its history image and fills the memo box and star button.
' The memo, star, delete, main-photo and save buttons all act on that key. Uploads insert a
' database row first to get a key, shrink the chosen file to fit 900 by 600 and send it by FTP as
' both the main photo and the keyed history file the preview reads. Memo saves, uploads and
' deletions end by reloading the list.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports FluentFTP

Public Class frmMemberPhotoList

    ''' <summary>
    ''' Member whose photos are shown; set by the constructor before Load runs, and used in every
    ''' query and FTP path below.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Key of the photo in the preview. 0 means none is selected, and the action buttons refuse to
    ''' run then. sbPhotoSelected sets it, and a deletion resets it.
    ''' </summary>
    Dim intPhotoKey As Integer = 0
    Dim blnImportantTF As Integer = -1

    ''회원번호 설정 생성자
    Public Sub New(MemberKey As Integer)
        Call InitializeComponent()
        ' Stored after InitializeComponent so that the Load handler, which queries by this key,
        ' already has it.
        intMemberKey = MemberKey
    End Sub

    ''' <summary>
    ''' Order matters only for the last two calls: the header is filled first, then the photo list
    ''' loads and previews its first row.
    ''' </summary>
    Private Sub frmMemberFileAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()
        Call sbInitCombo()
        Call sbInitPermit()
        Call update_member()
        Call fnUpdateList()
    End Sub

    ''사용자 권한 설정
    Private Sub sbInitPermit()

        If Not DesignMode Then
            Dim VARS_ADMIN_TF As Boolean = VARS.VARS_ADMIN_TF    '슈퍼관리자 모드
            Dim VARS_LOGIN_ADMIN_TF As Boolean = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0) And (VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False)

            Dim USE_COMPANY_TF = VARS_MENUUSE.VARS_USE_COMPANY_TF               '업체기능 사용여부
            Dim MENU_COMPANY_TF = VARS_MENUUSE.VARS_USE_COMPANY_TF              '업체메뉴 사용여부
            Dim USE_LOCKER_TF = VARS_MENUUSE.VARS_USE_LOCKER_TF                 '사물함기능 사용여부
            Dim MENU_LOCKER_TF = VARS_MENUUSE.VARS_USE_LOCKER_TF            ''사물함메뉴 사용여부

            Dim USE_PAYMENT_TF = VARS_MENUUSE.VARS_USE_PAYMENT_TF               ''결제기능 사용여부
            Dim MENU_PAYMENT_TF = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF      ''결제메뉴 사용여부
            Dim USE_PAYMENT_MEMBER_TF = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF

            Dim PAYMENT_RENT_COUNT = VARS.VARS_PAYMENT_RENT_COUNT               ''결제가능 대여물품 수
            Dim PAYMENT_SERVICE_COUNT = VARS.VARS_PAYMENT_SERVICE_COUNT         ''결제가능 용역물품 수

            Dim USE_MEMO_TF = VARS_MENUUSE.VARS_USE_MEMO_TF                     ''메모 사용기능 사용여부
            Dim MENU_MEMO_TF = VARS_MENUUSE.VARS_USE_MEMO_TF

            Dim USE_RESERVE_TF = VARS_MENUUSE.VARS_USE_RESERVE_TF               ''예약관리 사용여부
            Dim MENU_RESERVE_TF = VARS_MENUUSE.VARS_MENU_RESERVE_TF             ''예약관리 메뉴 사용여부

            Dim USE_COUNSEL_TF = VARS_MENUUSE.VARS_USE_COUNSEL_TF               ''상담관리 사용여부
            Dim MENU_COUNSEL_TF = VARS_MENUUSE.VARS_MENU_COUNSEL_TF             ''상담관리 메뉴 사용여부

            Dim USE_ATTEND_TF = VARS_MENUUSE.VARS_USE_ATTEND_TF                 ''출석확인 사용여부
            Dim MENU_ATTEND_TF = VARS_MENUUSE.VARS_MENU_ATTEND_TF               ''출석확인 메뉴 사용여부

            Dim USE_POINT_TF = VARS_MENUUSE.VARS_USE_POINT_TF                   ''포인트관리 사용여부
            Dim MENU_POINT_TF = VARS_MENUUSE.VARS_MENU_POINT_TF                 ''포인트관리 메뉴 사용여부

            Dim USE_FILE_TF = VARS_MENUUSE.VARS_USE_FILE_TF                     '파일관리 사용여부
            Dim MENU_FILE_TF = VARS_MENUUSE.VARS_MENU_FILE_TF                   '파일관리 메뉴 사용여부
            Dim USE_FILE_BTN = VARS_MENUUSE.VARS_USE_FILE_TF                    '파일관리 버튼 사용여부

            Dim USE_LOGIS_TF = VARS_MENUUSE.VARS_USE_LOGIS_TF                   ''물류기능 사용여부
            Dim MENU_LOGIS_TF = VARS_MENUUSE.VARS_MENU_LOGIS_TF                 ''물류메뉴 사용여부
            Dim USE_LOGIS_BTN = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF

            Dim PERMIT_MEMBER_ADD_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            Dim PERMIT_MEMBER_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
            Dim PERMIT_INFO_ADD_TF = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            Dim PERMIT_INFO_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

            Dim USE_SMS_TF = VARS_MENUUSE.VARS_SMS_TF
            Dim USE_EXCEL_TF = VARS_MENUUSE.VARS_EXCEL_TF
            Dim USE_PRINT_TF = VARS_MENUUSE.VARS_PRINT_TF
            Dim USE_PRINT_FORM_TF = VARS_MENUUSE.VARS_PRINT_FORM_TF

            Dim USE_PAYMENT_LIST_TF = VARS_MENUUSE.VARS_MENU_PAYMENT_TF         ''매출내역 사용
            Dim USE_STATUS_TF = VARS_MENUUSE.VARS_MENU_STATUS_TF
            Dim USE_PRODUCT_TF = VARS_MENUUSE.VARS_MENU_PRODUCT_TF

            Dim USE_STOCK_TF = VARS_MENUUSE.VARS_USE_STOCK_TF '재고관리 사용여부
            Dim MENU_STOCK_TF = VARS_MENUUSE.VARS_MENU_STOCK_TF '재고관리 메뉴 사용여부

            Dim USE_AGENT_TF = VARS_MENUUSE.VARS_USE_AGENT_TF '에이전트 사용여부
            Dim MENU_AGENT_TF = VARS_MENUUSE.VARS_MENU_AGENT_TF '에이전트 메뉴 사용여부

            Dim USE_NO_MEMBER_TF = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
            Dim USE_VISITOR_TF = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

            Dim CALL_CID_TF = VARS_CID.VAR_CID_OPEN '콜기능 사용여부

            Dim USE_KAKAO_TALK_TF = VARS.VARS_KAKAO_SENDER_KEY.Length

            Dim TEST_LOGIN_TF = VARS.VARS_LOGIN_TEST_MODE_TF
        End If
    End Sub

    ''콤보 데이터 초기화
    Private Sub sbInitCombo()

    End Sub

    ''커스텀라벨 적용
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        End If
    End Sub

    ''회원 정보 업데이트
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is shared with UpdateList_Photo, and each query replaces its contents.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey)})

            If dt.Rows.Count > 0 Then
                ' If the procedure returns several rows, the last row's values are the ones left
                ' in the text boxes.
                For Each dr As DataRow In dt.Rows
                    txtMemberNo.Text = dr("MemberNo").ToString
                    txtMemberName.Text = fnGetName(dr("MemberKey"), dr("MemberName"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uploads, memo saves, filter changes and Load refresh through here; deletion calls
    ''' UpdateList_Photo directly.
    ''' </summary>
    Private Sub fnUpdateList()
        Try
            Dim FuncUpdatePhoto = New fnUpdateListRealTemp(AddressOf UpdateList_Photo)
            ' Invoke runs UpdateList_Photo on the thread that owns the form and waits for it to
            ' finish; before the window exists (Load under Mono) it runs here, on that same thread.
            If IsHandleCreated Then Invoke(FuncUpdatePhoto) Else FuncUpdatePhoto()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tile panel from the database and previews the first returned photo, so any
    ''' earlier selection is replaced.
    ''' </summary>
    Private Sub UpdateList_Photo()
        Try

            Me.Cursor = Cursors.WaitCursor

            ' With the date checkbox cleared, @StartDate is sent as DBNull while @EndDate is still
            ' taken from the picker. IIf evaluates both branches, so fnGetStartDate is called
            ' either way.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PHOTO_SELECT",
                                     New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                   New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                   New SqlClient.SqlParameter("@ImportantTF", blnImportantTF),
                                                                   New SqlClient.SqlParameter("@StartDate", IIf(chkPhotoRegDate.Checked, dtpPhotoRegDate.fnGetStartDate(), DBNull.Value)),
                                                                   New SqlClient.SqlParameter("@EndDate", dtpPhotoRegDate.fnGetEndDate())})

            ' Old tiles are removed before the new rows are added, so the panel holds only the
            ' current query's result.
            pnlPhotoList.Controls.Clear()

            ' Counts the tiles added so far. The first row drives the preview, and the count caps
            ' the panel at 80.
            Dim blnFirst As Integer = 0
            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows
                    Dim pi As New ucPhotoItem(dr("PhotoKey"), dr("PhotoRegDate"))
                    pi.Parent = pnlPhotoList
                    pi.Size = New Size(200, 140)
                    pi.strPhotoMemo = dr("PhotoMemo")
                    pi.blnImportantTF = dr("ImportantTF")

                    ' ucPhotoItem's Click event is bound to sbPhotoSelected, so its arguments
                    ' arrive as photo key, memo and importance flag.
                    AddHandler pi.Click, AddressOf sbPhotoSelected
                    pnlPhotoList.Controls.Add(pi)

                    If blnFirst = 0 Then
                        sbPhotoSelected(dr("PhotoKey"), dr("PhotoMemo"), dr("ImportantTF"))
                    End If

                    blnFirst = blnFirst + 1
                    ' Stops at 80 tiles, the same limit btnPhotoAdd_Click checks against the
                    ' panel's control count.
                    If blnFirst = 80 Then
                        Exit For
                    End If
                Next
            Else
                ' With no rows, only the preview image is cleared; the memo box and star button
                ' keep their previous values.
                picMemberPhoto.Image = Nothing
            End If

            ' Uses the full row count, not the tile count: 95 rows give 80 tiles but the label
            ' reports 95.
            txtPhotoCount.Text = CType(dt.Rows.Count, String) + "건의 사진이 등록됨"
            ' Hides the bar an upload may have left visible, since a successful upload ends with
            ' this reload.
            ProgressBar.Visible = False
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Parameterless signature matching UpdateList_Photo, so fnUpdateList can pass it to Invoke.
    ''' </summary>
    Delegate Sub fnUpdateListRealTemp()


    Private Sub btnPhotoAdd_Click(sender As Object, e As EventArgs) Handles btnPhotoAdd.Click
        ' Counts the tiles currently shown, which depend on the date and importance filters, not
        ' all of the member's photos.
        If pnlPhotoList.Controls.Count >= 80 Then
            ShowMsg("회원당 사진은 최대 80개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The database row is created before any file work so that its key can name the
                ' history file on the server.
                Dim photoKey As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PHOTO_INSERT",
                                           New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey)})

                If photoKey > 0 Then
                    ProgressBar.Value = 0
                    ProgressBar.Visible = True
                    ProgressBar.Invalidate()

                    Dim img As Image
                    ' One temp file per member, overwritten by each upload and then read back by
                    ' both FTP uploads.
                    Dim localLoc = VARS.VARS_PATH & "\Temp\MemberTemp_" & intMemberKey & ".jpg"

                    ' Target box is 900 by 600; the image is fitted inside it, keeping its aspect
                    ' ratio.
                    Dim dstWidth As Integer = 900
                    Dim dstHeight As Integer = 600


                    Dim sourcestr As IO.Stream
                    sourcestr = OpenFileDialog1.OpenFile()
                    img = Image.FromStream(sourcestr)

                    ''리사이즈 설정
                    If img.Width > 900 Or img.Height > 600 Then
                        ' Compares width/height with 900/600 by cross-multiplying in Long,
                        ' avoiding division and overflow. For 1800x900, 1,080,000 > 810,000, so
                        ' width limits: 900 x Int(810000/1800) = 900 x 450. For 1000x1000, 600,000
                        ' < 900,000, so height limits: 600 x 600.
                        If CLng(img.Width) * 600 > CLng(img.Height) * 900 Then
                            dstWidth = 900
                            dstHeight = Int((900 * img.Height) / img.Width)
                        Else
                            dstWidth = Int((600 * img.Width) / img.Height)
                            dstHeight = 600
                        End If
                    Else
                        ' Images already inside the box keep their size and are never enlarged.
                        dstWidth = img.Width
                        dstHeight = img.Height
                    End If

                    ' The whole source rectangle is drawn into the target rectangle, so scaling
                    ' happens in the single DrawImage call.
                    Dim img_ori = New Bitmap(img)
                    Dim img_resizer = New Bitmap(dstWidth, dstHeight)
                    Dim grp_resizer As Graphics = Graphics.FromImage(img_resizer)

                    grp_resizer.SmoothingMode = SmoothingMode.AntiAlias
                    grp_resizer.CompositingQuality = CompositingQuality.HighQuality
                    grp_resizer.InterpolationMode = InterpolationMode.HighQualityBicubic

                    grp_resizer.DrawImage(img_ori, New Rectangle(0, 0, dstWidth, dstHeight), New Rectangle(0, 0, img_ori.Width, img_ori.Height), GraphicsUnit.Pixel)

                    grp_resizer.Dispose()
                    img_ori.Dispose()

                    ' Written through a stream: Mono's image saver takes the path's backslashes as
                    ' part of the name, where the upload that reads it back maps them to folders.
                    Using fs As New FileStream(localLoc, FileMode.Create)
                        img_resizer.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                    End Using
                    img_resizer.Dispose()

                    ' Closed only after the copy is drawn, because an image made by
                    ' Image.FromStream needs its stream open while its pixels are read.
                    sourcestr.Close()

                    ''ftp에 업로드
                    Using client = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        ' Progress callback shared by both uploads: values are clamped to 0
                        ' through 100 before reaching the bar, and an exact 100 is set directly.
                        Dim progress = New Action(Of FtpProgress)(
                                      Sub(p)
                                          If p.Progress = 100.0R Then
                                              ProgressBar.Value = 100
                                              ProgressBar.Invalidate()
                                          Else
                                              ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                              ProgressBar.Invalidate()
                                          End If
                                      End Sub)
                        client.Connect()
                        ' First upload replaces the member's main photo m_<member>.jpg, creating
                        ' remote folders as needed (fourth argument True).
                        Dim res As FtpStatus = client.UploadFile(localLoc, VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)

                        If res = FtpStatus.Success Then
                            ' Second upload stores the same file as History/p_<photoKey>.jpg, the
                            ' path sbPhotoSelected downloads for the preview.
                            res = client.UploadFile(localLoc, VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/History/p_" & photoKey & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)

                            If res = FtpStatus.Success Then
                                ' Reached only when both uploads succeed; then the member is
                                ' flagged as having a photo, the action is logged and the list
                                ' reloads.
                                sbMemberPhotoStatusUpdate(intMemberKey, True)
                                fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원 사진 등록", intMemberKey)
                                ShowMsg("이미지 업로드가 완료되었습니다.", MsgBoxStyle.Information)

                                fnUpdateList()
                            End If
                        Else
                            ' Only the Failed status shows a message; other non-success results of
                            ' the first upload end silently.
                            If res = FtpStatus.Failed Then
                                ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                            End If
                        End If
                    End Using
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "btnMemberPhotoModify")
        End Try
    End Sub

    Private Sub btnPhotoAddReq_Click(sender As Object, e As EventArgs) Handles btnPhotoAddReq.Click
        Try
            Dim frm = New frmPhotoAddReq
            ' Key is set before ShowDialog so the dialog has it when it opens; this form waits
            ' until it closes.
            frm.intMemberKey = intMemberKey
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPhotoSaveAll_Click(sender As Object, e As EventArgs) Handles btnPhotoSaveAll.Click
        Try

            ''파일 대화상자 선언
            Dim Fbd As New FolderBrowserDialog


            If Fbd.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim count As Integer = 1
                ' Every panel control is cast to ucPhotoItem, which holds because UpdateList_Photo
                ' adds only tiles to the panel.
                For Each ctrl As ucPhotoItem In pnlPhotoList.Controls
                    ' Each file is named <member name>_<running number>_<yyyyMMdd of the tile's
                    ' date>.jpg. The running number keeps same-day photos apart, and existing
                    ' files of the same name are overwritten.
                    ctrl.picMemberPhoto.Image.Save(Fbd.SelectedPath & String.Format("\{0}_{1}_{2}.jpg", txtMemberName.Text, count, ctrl.dtpRegDate.ToString("yyyyMMdd")), System.Drawing.Imaging.ImageFormat.Jpeg)

                    count += 1
                Next

                ShowMsg("사진이 저장되었습니다.", MsgBoxStyle.Information)
                ' Opens the chosen folder in the shell after all tiles are written.
                System.Diagnostics.Process.Start(Fbd.SelectedPath)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub picMemberPhoto_Click(sender As Object, e As EventArgs) Handles picMemberPhoto.Click
        If picMemberPhoto.Image Is Nothing Then Exit Sub
        Try
            ' The viewer is shown non-modally and is given the preview's current image object.
            Dim frm As New RiverControl.frmPhotoView(My.Resources.vitamin_icon, picMemberPhoto.Image)
            frm.Show()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnImportantTF_Click(sender As Object, e As EventArgs) Handles btnImportantTF.Click
        ' Requires both a selected key and a loaded preview, so a photo whose download failed
        ' cannot be starred.
        If intPhotoKey = 0 Or picMemberPhoto.Image Is Nothing Then
            ShowMsg("사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Tag holds the current flag as a Boolean set by sbPhotoSelected; it is flipped and
            ' the icon changed before the database call, so the click shows at once.
            btnImportantTF.Tag = Not btnImportantTF.Tag
            If btnImportantTF.Tag Then
                btnImportantTF.Image = My.Resources.star2
            Else
                btnImportantTF.Image = My.Resources.star2_off
            End If

            ' A result of zero or less counts as not saved and restores the previous flag and
            ' icon; an exception leaves the flipped state.
            Dim result As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PHOTO_UPDATE_IMPORTANT", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@PhotoKey", intPhotoKey),
                                                                 New SqlClient.SqlParameter("@ImportantTF", CBool(btnImportantTF.Tag))})

            ' The list is not reloaded here, so the tile's own flag and the importance filter
            ' reflect the change only after a later refresh.
            If result <= 0 Then

                btnImportantTF.Tag = Not btnImportantTF.Tag
                If btnImportantTF.Tag Then
                    btnImportantTF.Image = My.Resources.star2
                Else
                    btnImportantTF.Image = My.Resources.star2_off
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnPhotoMemoSave_Click(sender As Object, e As EventArgs) Handles btnPhotoMemoSave.Click
        If intPhotoKey = 0 Or picMemberPhoto.Image Is Nothing Then
            ShowMsg("사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Saves the memo box text for the selected photo; an empty box is sent as an empty
            ' memo.
            Dim result As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PHOTO_UPDATE_MEMO", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@PhotoKey", intPhotoKey),
                                                                 New SqlClient.SqlParameter("@PhotoMemo", txtPhotoMemo.Text)})

            If result > 0 Then
                fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "사진 메모 저장", intMemberKey)
                ShowMsg("메모가 저장되었습니다.", MsgBoxStyle.Information)
                ' The reload selects the first returned photo, so the preview may move away from
                ' the photo just edited.
                fnUpdateList()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnPhotoRemove_Click(sender As Object, e As EventArgs) Handles btnPhotoRemove.Click

        ' Only the key is checked, so a photo whose preview failed to download can still be
        ' deleted.
        If intPhotoKey = 0 Then
            ShowMsg("삭제할 사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The database row is deleted first; the server file is removed only after that
            ' succeeds.
            Dim result As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PHOTO_DELETE", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@PhotoKey", intPhotoKey)})

            If result > 0 Then

                ' FTP errors are swallowed so that a failed file removal does not hide the already
                ' completed database deletion.
                Try
                    ''히스토리 폴더 파일 삭제
                    Using client = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        client.Connect()
                        ' Only the history file is removed; the member's main photo m_<member>.jpg
                        ' is left on the server.
                        client.DeleteFile(VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/History/p_" & intPhotoKey & ".jpg")
                    End Using

                Catch ex As Exception

                End Try

                ' Cleared before the reload, which then selects the first remaining photo or
                ' leaves 0 when none remain.
                intPhotoKey = 0
                fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 사진 삭제", intMemberKey)
                ShowMsg("사진이 삭제되었습니다.", MsgBoxStyle.Information)
                UpdateList_Photo()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMainPhoto_Click(sender As Object, e As EventArgs) Handles btnMainPhoto.Click

        If intPhotoKey = 0 Or picMemberPhoto.Image Is Nothing Then
            ShowMsg("사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Separate temp file from the upload path; it holds the preview image as downloaded,
            ' not the original file.
            Dim localLoc = String.Format("{0}\temp\m_{1}.jpg", VARS.VARS_PATH, intMemberKey)

            Using fs As New FileStream(localLoc, FileMode.Create)
                picMemberPhoto.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using

            Using client = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                client.Connect()
                ' Overwrites the main photo without creating folders (fourth argument False) and
                ' without progress reporting.
                Dim res As FtpStatus = client.UploadFile(localLoc, VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg", FtpRemoteExists.Overwrite, False, FtpVerify.None, Nothing)

                If res = FtpStatus.Success Then
                    sbMemberPhotoStatusUpdate(intMemberKey, True)
                    fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원 사진 등록", intMemberKey)
                    ShowMsg("메인 사진이 변경되었습니다.", MsgBoxStyle.Information)
                Else
                    If res = FtpStatus.Failed Then
                        ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                End If
            End Using

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPhotoSave_Click(sender As Object, e As EventArgs) Handles btnPhotoSave.Click
        If intPhotoKey = 0 Or picMemberPhoto.Image Is Nothing Then
            ShowMsg("저장할 사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try

            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim savePath As String = SaveFileDialog1.FileName

                ' Always written as JPEG, whatever extension the chosen file name has, and then
                ' opened with its associated program.
                picMemberPhoto.Image.Save(savePath, System.Drawing.Imaging.ImageFormat.Jpeg)
                ShowMsg("사진이 저장되었습니다.", MsgBoxStyle.Information)
                Process.Start(savePath)

            End If
        Catch ex As Exception
            ' Shown to the user before the error is also reported.
            ShowMsg("사진을 저장할 수 없습니다." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbPhotoSelected(PhotoKey As Integer, strPhotoMemo As String, blnImportantTF As Boolean)
        Try

            intPhotoKey = PhotoKey

            ' The preview always comes from the server's history file for this key, built from
            ' fnFilesUrl's base plus member/<user>/History/p_<key>.jpg.
            Dim photoImage As Image = RiverControl.RcUserLib.fnGetUrlImage(Trim(fnFilesUrl("http://photos.example/Service/RenriLia/") & "member/" & VARS.VARS_LOGIN_USER_KEY & "/History/p_" & intPhotoKey & ".jpg"))

            If Not photoImage Is Nothing Then

                Dim imgW, imgH As Integer
                imgW = photoImage.Size.Width
                imgH = photoImage.Size.Height

                ' The 2 pixels taken from each side leave room for the container's border.
                Dim contW = pnlMemberPhotoContainer.Size.Width - 2
                Dim contH = pnlMemberPhotoContainer.Size.Height - 2


                ' Scales so the image covers the container, not fits in it. For a 400x300
                ' container and a 600x600 image, 400/300 > 1, so the box becomes 400x400 at (0,
                ' -50) and the extra height falls outside the container.
                If contW / contH > imgW / imgH Then
                    imgH = (imgH / imgW) * contW
                    imgW = contW
                Else
                    imgW = (imgW / imgH) * contH
                    imgH = contH
                End If

                picMemberPhoto.Size = New Size(imgW, imgH)
                ' Halves the leftover space to centre the box; the result is negative on the axis
                ' where the image overflows.
                picMemberPhoto.Location = New Point((contW - imgW) / 2, (contH - imgH) / 2)

                picMemberPhoto.Image = photoImage
            Else
                picMemberPhoto.Image = Nothing
            End If

            ' Stored on the star button so btnImportantTF_Click can toggle it without another
            ' query.
            btnImportantTF.Tag = blnImportantTF
            If blnImportantTF Then
                btnImportantTF.Image = My.Resources.star2
            Else
                btnImportantTF.Image = My.Resources.star2_off
            End If

            txtPhotoMemo.Text = strPhotoMemo
        Catch ex As Exception
            ' A failed download or layout clears the image, which then blocks the buttons that
            ' also check picMemberPhoto.Image.
            picMemberPhoto.Image = Nothing
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkPhotoRegDate_CheckedChanged() Handles chkPhotoRegDate.CheckedChanged
        fnUpdateList()
    End Sub

    Private Sub dtpPhotoRegDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPhotoRegDate.DateValueChanged
        fnUpdateList()
    End Sub

    Private Sub chkImportantTF_Click(sender As Object, e As EventArgs) Handles chkImportantTF.Click
        ' Alternates between 1 and -1, shows the matching star icon and then reloads with the new
        ' @ImportantTF.
        If blnImportantTF = 1 Then
            blnImportantTF = -1
            chkImportantTF.Image = My.Resources.star2_off
        Else
            blnImportantTF = 1
            chkImportantTF.Image = My.Resources.star2
        End If

        fnUpdateList()
    End Sub
End Class
