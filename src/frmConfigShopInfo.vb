' Shows and saves one user's shop profile: name, contact details, hours, address with coordinates,
' parking, bank account, keywords and an optional image. On load it fills the fields from
' CS_USER_SHOPINFO_SELECT when intShopKey is set. Save validates, then writes every field through
' CS_USER_SHOPINFO_INSERT. If the image was picked or removed, sbDocUpdate then uploads or deletes
' it over FTP before the dialog closes with OK. The address lookup stores latitude and longitude
' in fields that any later address edit clears, so validation demands a new lookup after the
' address changes.
Imports System.IO
Imports FluentFTP
Imports RiverControl
Imports System.Data.SqlClient

Public Class frmConfigShopInfo
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Set only by btnShopImage_Click, whether a file was picked or the image was cleared; it
    ''' routes a successful save through sbDocUpdate instead of finishing in btnOk_Click.
    ''' </summary>
    Private blnNewAttachTF As Boolean = False
    Private intUserKey As Integer = 0
    ''' <summary>
    ''' Set by the caller before the form loads; 0 means a new shop, and a positive value makes Load
    ''' fetch the stored record.
    ''' </summary>
    Public Property intShopKey As Integer = 0
    Private strLocationLat As String = "" '위도
    Private strLocationLng As String = "" '경도
    ''' <summary>
    ''' Stays False while Load runs, so the address text set by update_info does not wipe the
    ''' coordinates it loaded at the same time.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' A UserKey of 0, the default, falls back to the logged-in user's key from VARS, so later
    ''' queries and the image path always use a real user key.
    ''' </summary>
    Public Sub New(Optional ByVal UserKey As Integer = 0)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intUserKey = UserKey 'NEW 유저
        If intUserKey = 0 Then 'NEW 유저
            intUserKey = VARS.VARS_LOGIN_USER_KEY
        End If
    End Sub
    Private Sub frmConfigShopInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        RcCombo.fnSetComboBank(cboBankName, "은행 선택")
        ' Only an existing shop has a record to read; for a new shop the fields stay empty.
        If intShopKey > 0 Then
            update_info()
        End If
        ' The image field and button can be used only when the shop key is exactly 1; every other
        ' key disables them.
        If intShopKey = 1 Then
            txtShopImage.Enabled = True
            btnShopImage.Enabled = True
        Else
            txtShopImage.Enabled = False
            btnShopImage.Enabled = False
        End If
        FORM_LOAD_COMPLETE_TF = True
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBREQ.fnGetServerReqSelect("CS_USER_SHOPINFO_SELECT",
                                            New SqlParameter("@UserKey", intUserKey),
                                            New SqlParameter("@ShopKey", intShopKey))

            ' Each row overwrites the same controls, so if several rows come back, the last row's
            ' values remain.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows '행
                    txtShopName.Text = r("ShopName").ToString()
                    txtShopIntro.Text = r("ShopIntro").ToString()
                    txtShopTel.Text = r("ShopTel").ToString()
                    txtShopTalk.Text = r("ShopTalk").ToString()
                    txtShopUrl.Text = r("ShopUrl").ToString()
                    txtShopBizHour.Text = r("ShopBizHour").ToString()
                    txtShopAddress.Text = r("ShopAddress").ToString()
                    txtShopLocationHelp.Text = r("ShopLocationHelp").ToString()
                    strLocationLat = r("LocationLat").ToString()
                    strLocationLng = r("LocationLng").ToString()
                    txtShopParking.Text = r("ShopParking").ToString()
                    cboBankName.Text = r("BankName").ToString()
                    txtBankAccount.Text = r("BankAccount").ToString()
                    txtBankOwner.Text = r("BankOwner").ToString()
                    txtShopKeyword.Text = r("ShopKeyword").ToString()
                    txtShopImage.Text = r("ShopImage").ToString()
                    ' A stored image switches the button to its delete caption, which matches the
                    ' branch that btnShopImage_Click takes when the text is not empty.
                    ' blnNewAttachTF stays False, so an unchanged image is not uploaded again.
                    If txtShopImage.Text.Length > 0 Then
                        btnShopImage.Text = "이미지삭제"
                    End If
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before checking, and leaves them locked even when it
    ''' returns True. The caller unlocks them on failure, and btnOk_Click's Finally unlocks them
    ''' after a save.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtShopName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("매장명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtShopAddress.Text.Length > 0 AndAlso strLocationLat.Length = 0 And strLocationLng.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("위치를 확인하여 주세요.", MsgBoxStyle.Exclamation)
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
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim Param1 As New SqlParameter("@UserKey", intUserKey)
            Dim Param2 As New SqlParameter("@Shopkey", intShopKey)
            Dim Param3 As New SqlParameter("@ShopName", txtShopName.Text)
            Dim Param4 As New SqlParameter("@ShopTalk", txtShopTalk.Text)
            Dim Param5 As New SqlParameter("@ShopTel", txtShopTel.Text)
            Dim Param6 As New SqlParameter("@ShopUrl", txtShopUrl.Text)
            Dim Param7 As New SqlParameter("@ShopAddress", txtShopAddress.Text)
            Dim Param8 As New SqlParameter("@ShopLocationHelp", txtShopLocationHelp.Text)
            Dim Param9 As New SqlParameter("@LocationLat", strLocationLat)
            Dim Param10 As New SqlParameter("@LocationLng", strLocationLng)
            Dim Param11 As New SqlParameter("@ShopBizHour", txtShopBizHour.Text)
            Dim Param12 As New SqlParameter("@ShopParking", txtShopParking.Text)
            Dim Param13 As New SqlParameter("@ShopIntro", txtShopIntro.Text)
            Dim Param14 As New SqlParameter("@ShopKeyword", txtShopKeyword.Text)
            Dim Param15 As New SqlParameter("@ShopImage", txtShopImage.Text)
            Dim Param16 As New SqlParameter("@BankName", cboBankName.fnGetSelectedText())
            Dim Param17 As New SqlParameter("@BankAccount", txtBankAccount.Text)
            Dim Param18 As New SqlParameter("@BankOwner", txtBankOwner.Text)

            ' Any result of 0 or less from the insert procedure is treated as a failed save and
            ' shows the generic error message.
            Dim result As Integer = 0
            result = DBREQ.fnGetServerReqScalar("CS_USER_SHOPINFO_INSERT", Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18)
            If result > 0 Then
                '-------------------------------------------------------------------------------------------
                '첨부 파일이 있는경우
                If blnNewAttachTF = True Then
                    ' sbDocUpdate logs the work, shows the message and sets DialogResult itself.
                    ' Exit Sub still runs the Finally block, which unlocks the controls.
                    sbDocUpdate()
                    Exit Sub
                Else
                    ' Shop key 0 means a new record, so it gets the "registered" log entry and
                    ' message; any other key gets the "changed" pair.
                    If intShopKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 매장 등록", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("새로운 매장이 등록되었습니다.", vbInformation)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 매장 정보 변경", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("매장 정보가 변경되었습니다. 1", vbInformation)
                    End If


                    Me.DialogResult = DialogResult.OK
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub sbDocUpdate()
        Try
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            ' The client is disposed when the Using block ends, which also closes the connection,
            ' on every path including an exception.
            Using FtpClient As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                Dim uploadProgress = New Action(Of FtpProgress)(Sub(p)
                                                                    If p.Progress = 100D Then
                                                                        ProgressBar.Value = 100
                                                                        ProgressBar.Invalidate()
                                                                    Else
                                                                        ' Rounds and clamps the reported percentage into the
                                                                        ' bar's 0 to 100 range; for example, 57.6 becomes 58
                                                                        ' and -1 becomes 0.
                                                                        ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                        ProgressBar.Invalidate()
                                                                    End If
                                                                End Sub)
                FtpClient.Connect()
                Dim result As FtpStatus
                '첨부 문서 변경이 있으면
                If txtShopImage.Text.Length > 0 Then
                    ' The local path comes from the Tag set when the file was picked, and the
                    ' remote name depends only on the user key. For example, user 1234 writes
                    ' image/4/1234.jpg under FtpWorkDir, replacing any earlier image.
                    result = FtpClient.UploadFile(txtShopImage.Tag, VARS_FTP.FtpWorkDir & "image/" & (intUserKey Mod 10) & "/" & intUserKey & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, uploadProgress)
                    If result = FtpStatus.Success Then
                        If intShopKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 매장 등록", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("새로운 매장이 등록되었습니다.", vbInformation)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 매장 정보 변경", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("매장 정보가 변경되었습니다.", vbInformation)
                        End If

                        Me.DialogResult = DialogResult.OK
                    ElseIf result = FtpStatus.Failed Then
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    '파일 삭제
                    Try
                        ' Errors are ignored, so a missing remote file does not stop the dialog
                        ' from closing.
                        FtpClient.DeleteFile(VARS_FTP.FtpWorkDir & "image/" & (intUserKey Mod 10) & "/" & intUserKey & ".jpg")
                    Catch ex As Exception
                    End Try

                    Me.DialogResult = DialogResult.OK
                    ' A modal dialog closes once DialogResult is set; a non-modal form has to be
                    ' closed here.
                    If Me.Modal = False Then
                        Me.Close()
                    End If
                End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAddressValidate_Click(sender As Object, e As EventArgs) Handles btnAddressValidate.Click
        If txtShopAddress.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("주소를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtShopAddress.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strUrl As String = "https://geo.example/Service/Addr2GeoResult.aspx?qry=" & RcUserLib.fnGetUrlEncodeUtf8("https://geo.example/Service/Addr2Geo.aspx?query=" & txtShopAddress.Text)

            MsgBox(strUrl)
            ' The reply is expected to start with latitude and longitude separated by a comma. For
            ' example, "37.5, 127.0" gives "37.5" and "127.0" after trimming.
            Dim result = RcUserLib.fnHttpWebReq(strUrl, "", "GET", "UTF-8", "")
            Me.Cursor = Cursors.Default

            '위치 확인 되었음.
            If result.Length > 0 AndAlso result.Split(",").Length > 1 Then
                strLocationLat = result.Split(",")(0).Trim()
                strLocationLng = result.Split(",")(1).Trim()
                FUNC_MSGBOX.ShowMsg("위치 확인이 완료되었습니다.", vbInformation)
            End If

            '위치 확인 안되었음.
            If strLocationLat.Length = 0 And strLocationLng.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("입력한 주소로 위치를 확인할 수 없습니다. 표준화된 주소로 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any edit after loading throws away the coordinates, so fnFormValidCheck rejects the address
    ''' until it is looked up again.
    ''' </summary>
    Private Sub txtShopAddress_TextChanged(sender As Object, e As EventArgs) Handles txtShopAddress.TextChanged
        If FORM_LOAD_COMPLETE_TF Then
            strLocationLat = ""
            strLocationLng = ""
        End If
    End Sub

    Private Sub btnShopImage_Click(sender As Object, e As EventArgs) Handles btnShopImage.Click
        Try
            ' An empty image field means pick a file; otherwise the click clears the image, the
            ' reverse of the caption set in update_info.
            If txtShopImage.Text.Length = 0 Then 'NEW 파일 첨부
                If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Dim filInfo As New FileInfo(OpenFileDialog1.FileName)
                    ' The limit is 800 × 1024 = 819,200 bytes; a larger file is refused and
                    ' nothing changes.
                    If filInfo.Length > 800 * 1024 Then
                        FUNC_MSGBOX.ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", vbExclamation)
                        Exit Sub
                    Else
                        blnNewAttachTF = True
                        ' The text shows only the file name, while the Tag keeps the full path
                        ' that sbDocUpdate uploads.
                        txtShopImage.Text = OpenFileDialog1.SafeFileName
                        txtShopImage.Tag = OpenFileDialog1.FileName
                        btnShopImage.Text = "이미지삭제"
                    End If
                Else
                    Exit Sub
                End If
            Else
                ' Clearing still counts as a change, so the save reaches sbDocUpdate's empty-text
                ' branch, which deletes the remote image.
                blnNewAttachTF = True
                txtShopImage.Text = ""
                txtShopImage.Tag = ""
                btnShopImage.Text = "불러오기"
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
