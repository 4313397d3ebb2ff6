' Edits how one product appears for outside reservations: it loads the saved settings into the
' form, saves them back, and uploads or removes the product's picture. On load the two combo boxes
' are filled with fixed code lists, then update_info fills the controls from the stored settings.
' Saving, image upload and image removal all call the same insert procedure with the user key and
' product key, and differ only in the other fields they pass. The picture is shrunk to fit
' 900x600, written to a local temp JPEG, and sent by FTP to a path built from the user key and
' product key. Its file name is written to the database only after the upload succeeds.
Imports FluentFTP
Imports System.IO
Imports System.Security.AccessControl
Imports System.Data.SqlClient
Imports RiverControl
Public Class frmProductModifyOutReserve
    ''' <summary>
    ''' Key of the product being edited, 0 when the form is created without one. It is passed to
    ''' every procedure call here and also names the uploaded file, so key 57 becomes "57.jpg".
    ''' </summary>
    Private intProductKey As Integer = 0
    Public Sub New(Optional ProductKey As Integer = 0)

        InitializeComponent()
        intProductKey = ProductKey
    End Sub
    Private blnNewAttachTF As Boolean = False
    Private strOldFileExt As String = ""
    Private intDocFileSize As Integer = 0
    Private Sub frmProductModifyOutReserve_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each RcCode pairs a display label with the numeric code that is stored. Index 0, code 0,
        ' is the default until update_info selects a saved value.
        cboPointIcon.Items.Add(New RcCode("없음", 0))
        cboPointIcon.Items.Add(New RcCode("NEW", 1))
        cboPointIcon.Items.Add(New RcCode("HOT", 2))
        cboPointIcon.Items.Add(New RcCode("BEST", 3))
        cboPointIcon.Items.Add(New RcCode("SALE", 4))
        cboPointIcon.Items.Add(New RcCode("EVENT", 5))
        cboPointIcon.SelectedIndex = 0

        ' Run times are held as minutes, so "1시간 30분" is stored as 90 and "5시간" as 300.
        cboRunTimeMinute.Items.Add(New RcCode("없음", 0))
        cboRunTimeMinute.Items.Add(New RcCode("10분", 10))
        cboRunTimeMinute.Items.Add(New RcCode("20분", 20))
        cboRunTimeMinute.Items.Add(New RcCode("30분", 30))
        cboRunTimeMinute.Items.Add(New RcCode("40분", 40))
        cboRunTimeMinute.Items.Add(New RcCode("50분", 50))
        cboRunTimeMinute.Items.Add(New RcCode("1시간", 60))
        cboRunTimeMinute.Items.Add(New RcCode("1시간 30분", 90))
        cboRunTimeMinute.Items.Add(New RcCode("2시간", 120))
        cboRunTimeMinute.Items.Add(New RcCode("2시간 30분", 150))
        cboRunTimeMinute.Items.Add(New RcCode("3시간", 180))
        cboRunTimeMinute.Items.Add(New RcCode("5시간", 300))
        cboRunTimeMinute.SelectedIndex = 0

        ' Runs after both lists are filled, so the saved icon and run-time codes have items to
        ' select.
        update_info()
    End Sub
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OUTRESERVE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@ProductKey", intProductKey))
            If dt.Rows.Count > 0 Then
                ' Every row writes to the same controls, so with several rows the last one shows.
                ' With no rows, the defaults set in Load remain.
                For Each DR As DataRow In dt.Rows
                    txtProductName.Text = DR("ProductName").ToString
                    ' Display only: the save procedure never reads this field back, so the won
                    ' suffix added here does no harm.
                    txtProductPrice.Text = RcUserLib.fnFormatComma(DR("ProductPrice").ToString) & "원"

                    ' An empty reservation name falls back to the regular product name, so the
                    ' required field starts out filled.
                    If DR("OutProductName").ToString.Length > 0 Then
                        txtOutProductName.Text = DR("OutProductName").ToString
                    Else
                        txtOutProductName.Text = DR("ProductName").ToString
                    End If

                    cboPointIcon.fnSetKey("") = CInt(DR("PointIcon"))

                    txtProductPriceSale.SetMoneyValue = DR("ProductPriceSale").ToString

                    txtOutProductDetail.Text = DR("OutProductDetail").ToString

                    cboRunTimeMinute.fnSetKey("") = CInt(DR("RunTimeMinute"))
                    chkPriceHiddenTF.Checked = DR("PriceHiddenTF")
                Next

            End If
        Catch ex As Exception
            ' On any load error the error is reported and the form stays open, showing whatever
            ' was filled before the failure.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before the check. On failure only pnlMain is re-enabled here, and
        ' btnOk_Click re-enables the rest. On success they stay disabled until the save's Finally
        ' block.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtOutProductName.Text.Length = 0 Then
            Call ShowMsg("예약시 표시할 상품명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True
            txtOutProductName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        '등록
        Try
            Me.Cursor = Cursors.WaitCursor
            ' A scalar result above 0 is taken as success. This call sends every editable field,
            ' unlike the image calls below, which send only the image flag and the file name.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OUTRESERVE_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey),
                                          New SqlParameter("@OutProductName", txtOutProductName.Text),
                                          New SqlParameter("@PointIcon", cboPointIcon.fnGetSelectedKey),
                                          New SqlParameter("@ProductPriceSale", txtProductPriceSale.GetMoneyValue),
                                          New SqlParameter("@OutProductDetail", txtOutProductDetail.Text),
                                          New SqlParameter("@RunTimeMinute", cboRunTimeMinute.fnGetSelectedKey),
                                          New SqlParameter("@PriceHiddenTF", chkPriceHiddenTF.Checked))) > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT,
                                               "[설정] 예약 상품 수정(" & txtProductName.Text & ")", 0, 0, 0, 0, False)
                Call ShowMsg("새 상품이 등록되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes a form shown with ShowDialog and returns OK to its
                ' caller. On failure the form stays open for another try.
                Me.DialogResult = DialogResult.OK
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, failure or an exception, and restores the controls that
            ' fnFormValidCheck disabled.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        Dim memStream As Stream

        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim imgsave As Image
                ' One fixed temp path is used, and each upload overwrites it.
                Dim chgFiles As String = VARS_PATH & "\Temp\ProductTemp.jpg"
                Dim intCHGWidth As Integer = 900
                Dim intCHGHeight As Integer = 600

                memStream = OpenFileDialog1.OpenFile()
                ' A file that is not a readable image throws here. The stream is closed first,
                ' then the error is rethrown to the outer handler, which reports it.
                Try
                    imgsave = Image.FromStream(memStream)
                Catch
                    memStream.Close()
                    Throw
                End Try
                ' Only images wider than 900 or taller than 600 are scaled. Smaller ones keep
                ' their own size.
                If imgsave.Width > 900 Or imgsave.Height > 600 Then
                    ' Compares aspect ratios by cross-multiplying in Long, so large pixel counts
                    ' cannot overflow Integer. For 1800x900: 1,080,000 > 810,000 gives 900x450.
                    ' For 800x1200: 480,000 < 1,080,000 gives 400x600.
                    If CLng(imgsave.Width) * 600 > CLng(imgsave.Height) * 900 Then
                        intCHGWidth = 900
                        intCHGHeight = Math.Floor((900 * imgsave.Height / imgsave.Width))
                    Else
                        intCHGWidth = Math.Floor((600 * imgsave.Width / imgsave.Height))
                        intCHGHeight = 600
                    End If
                Else
                    intCHGWidth = imgsave.Width
                    intCHGHeight = imgsave.Height
                End If

                ' The source is copied into a Bitmap and then drawn, with bicubic interpolation,
                ' onto a new canvas of the target size.
                Dim chgImage = New Bitmap(imgsave)
                Dim chgBmp = New Bitmap(intCHGWidth, intCHGHeight)
                Dim g = Graphics.FromImage(chgBmp)

                g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
                g.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighQuality
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(chgImage, New Rectangle(0, 0, intCHGWidth, intCHGHeight), New Rectangle(0, 0, chgImage.Width, chgImage.Height), GraphicsUnit.Pixel)
                g.Dispose()
                chgImage.Dispose()
                imgsave.Dispose()

                '임시 파일로 만들기
                ' Written through a stream: Mono's image saver takes the path's backslashes as part
                ' of the name, where the upload that reads it back maps them to folders.
                Using fs As New FileStream(chgFiles, FileMode.Create)
                    chgBmp.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Using
                chgBmp.Dispose()
                ' The source stream is closed only after the temp JPEG has been written.
                memStream.Close()
                '------------------------------- 임시 그림파일 작성 ---------------------------------
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ProgressBar.Visible = True
                    ProgressBar.Invalidate()

                    Using client As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        Dim fileSource As String = chgFiles
                        ' Files are spread into folders by the last digit of the user key. For
                        ' example, user 1234 and product 57 give "product/4/1234/57.jpg" under the
                        ' work directory.
                        Dim fileDest As String = VARS_FTP.FtpWorkDir & "product/" & (VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS_LOGIN_USER_KEY & "/" & intProductKey & ".jpg"

                        ' The percentage is clamped to 0..100 because ProgressBar.Value throws
                        ' ArgumentOutOfRangeException outside that range.
                        Dim ProgressOut As Action(Of FtpProgress) = Sub(p)
                                                                        If p.Progress = 100 Then
                                                                            ProgressBar.Value = 100
                                                                            ProgressBar.Invalidate()
                                                                        Else
                                                                            ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                            ProgressBar.Invalidate()
                                                                        End If
                                                                    End Sub

                        ' open a connection to the server
                        client.Connect()
                        ' Overwrite replaces an earlier picture of the same product. True asks
                        ' FluentFTP to create any missing remote folders. No checksum check is
                        ' done after the transfer.
                        Dim status = client.UploadFile(fileSource, fileDest, FtpRemoteExists.Overwrite, True, FtpVerify.None, ProgressOut)
                        Select Case status
                            Case FtpStatus.Success
                                '파일 업로드 완료
                                Try
                                    ' The image flag and file name are recorded only after a
                                    ' successful upload. A database error here is reported, but
                                    ' the completion message below is still shown.
                                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OUTRESERVE_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                  New SqlParameter("@ProductKey", intProductKey),
                                                                  New SqlParameter("@ProductImageTF", True),
                                                                  New SqlParameter("@OutProductImage", intProductKey & ".jpg"))) > 0 Then
                                    End If
                                Catch ex As Exception
                                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                                End Try
                                Call ShowMsg("이미지 업로드가 완료되었습니다.", MsgBoxStyle.Information)

                            Case FtpStatus.Failed
                                '업로드 실패
                                Call ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                                ' Leaving here still disposes the FTP client through Using and
                                ' hides the progress bar in the Finally block.
                                Exit Sub
                        End Select
                    End Using
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                Finally
                    ProgressBar.Visible = False
                    Me.Cursor = Cursors.Default
                End Try
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnFileRemove_Click(sender As Object, e As EventArgs) Handles btnFileRemove.Click
        Try
            ' Nothing is changed unless the user answers Yes.
            If ShowMsg("상품 사진을 삭제하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                Try
                    ' The database is cleared first, by sending the image flag with an empty file
                    ' name. Only then is the remote file deleted.
                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OUTRESERVE_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@ProductKey", intProductKey),
                                                  New SqlParameter("@ProductImageTF", True),
                                                  New SqlParameter("@OutProductImage", ""))) > 0 Then
                        Call ShowMsg("이미지가 삭제되었습니다.", MsgBoxStyle.Information)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

                ' Errors from connecting or deleting are swallowed. A missing file or an
                ' unreachable server leaves the cleared database record as the only result, with
                ' no message.
                Try
                    Using client As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        client.Connect()
                        client.DeleteFile(VARS_FTP.FtpWorkDir & "product/" & (VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS_LOGIN_USER_KEY & "/" & intProductKey & ".jpg")
                    End Using
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
