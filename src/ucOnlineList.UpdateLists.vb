' Refreshes the online-list screen's notice view, three list views and a photo pane from
' main-server stored procedures, each called with the logged-in user key. Every method stores its
' query result in the shared dt field, shows a wait cursor while it works and restores the default
' cursor in Finally. Any exception goes to FUNC_COMMON.fnErrorReport and is not rethrown. The
' notice and album-photo methods use the shared intDataKey to choose the record. The three list
' methods rebuild their list view from scratch and report progress through BackgroundWorker1 from
' the shared intWork counter, which these methods only ever increment.
Imports RiverControl
Imports System.Data.SqlClient
Imports System.Threading.Thread
Partial Public Class ucOnlineList
    Inherits uc00UserControl

#Region "UpdateInfo"
    ''' <summary>
    ''' Shows the notice picked by intDataKey: its title and text, plus an image scaled to cover the
    ''' image panel when one is stored.
    ''' </summary>
    Private Sub UpdateInfo_Notice()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' If several rows come back, the loop applies each one in turn, so the last row's
            ' values stay on screen.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_NOTICE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@NoticeKey", intDataKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtNoticeTitle.Text = " " & dr("NoticeTitle")
                    txtNoticeText.Text = dr("NoticeContents")
                    ' An empty image file name hides the image panel and its splitter; otherwise
                    ' the name's extension is kept for building the download path.
                    If dr("NoticeImageFile").ToString.Length > 0 Then
                        Dim extension As String = IO.Path.GetExtension(dr("NoticeImageFile").ToString)
                        ' The path is the base from fnFilesUrl, then a bucket folder of the user
                        ' key modulo 10, then the user key, then the notice key with the stored
                        ' extension; for example, user key 1234 lands in bucket folder 4.
                        Dim img As Image = RcUserLib.fnGetUrlImage(fnFilesUrl("http://notice-host.example/Service/RenriLia/") & "notice/" & (VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS_LOGIN_USER_KEY & "/on_" & intDataKey & extension & ".crm")
                        ' When no image comes back, the panel and splitter are hidden, the same as
                        ' for a notice with no image.
                        If Not img Is Nothing Then
                            Dim intWidth As Integer = img.Size.Width
                            Dim intHeight As Integer = img.Size.Height
                            Dim intPnlWidth As Integer = pnlNoticeImage.Width
                            Dim intPnlHeight As Integer = pnlNoticeImage.Height
                            ' This compares aspect ratios and scales so the image covers the whole
                            ' panel. Example: a 400x300 panel (1.33) and a 200x100 image (2.0)
                            ' take the Else branch, so the width is 200/100*300 = 600 and the
                            ' height is 300.
                            If intPnlWidth / intPnlHeight > intWidth / intHeight Then
                                intHeight = CInt(intHeight / intWidth * intPnlWidth)
                                intWidth = intPnlWidth
                            Else
                                intWidth = CInt(intWidth / intHeight * intPnlHeight)
                                intHeight = intPnlHeight
                            End If
                            picNoticeImage.Size = New Size(intWidth, intHeight)
                            ' Centring gives negative offsets when the scaled image is larger than
                            ' the panel. With the numbers above, x = (400 - 600) / 2 = -100, which
                            ' crops 100 pixels from each side.
                            picNoticeImage.Location = New Point(CInt((intPnlWidth - intWidth) / 2), CInt((intPnlHeight - intHeight) / 2))
                            picNoticeImage.Image = img
                            pnlNoticeImage.Visible = True
                            Splitter1.Visible = True
                        Else
                            picNoticeImage.Image = Nothing
                            pnlNoticeImage.Visible = False
                            Splitter1.Visible = False
                        End If
                    Else
                        picNoticeImage.Image = Nothing
                        pnlNoticeImage.Visible = False
                        Splitter1.Visible = False
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "UpdateList"
    Private Sub UpdateList_Customer()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Searches customer entries by the on-screen date range and keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_CUSTOMER_SELECT",
                                                  New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@StartDate", dtpCustomerDate.fnGetStartDate),
                                                  New SqlParameter("@EndDate", dtpCustomerDate.fnGetEndDate),
                                                  New SqlParameter("@SearchKeyword", txtCustomerKeyword.Text)
                                                  )
            ' BeginUpdate stops repainting while the list is rebuilt. The matching EndUpdate is in
            ' Finally, so painting resumes even if the query or a row throws.
            lvCustomer.BeginUpdate()
            lvCustomer.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' This is a percentage of the rows done. If intWork starts at zero, 4 rows
                    ' give 25, 50, 75 and 100.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' Progress is reported only on the last row or when the whole percentage
                    ' differs from the bar's current value, so a large result does not post one
                    ' report per row.
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Each row starts with image 0. Rows whose RegDate is less than two days old
                    ' switch to image 6.
                    Dim Item As ListViewItem = lvCustomer.Items.Add("", 0)
                    ' Per-subitem styling lets each status cell carry its own colour. Removed rows
                    ' switch it back on, so the strikeout and silver apply across the whole row.
                    Item.UseItemStyleForSubItems = False
                    Item.Tag = New RiverControl.RcCode("", dr)
                    If dr("RegDate") > Now.AddDays(-2) Then Item.ImageIndex = 6
                    Item.Text = dr("CustomerKey").ToString

                    If CBool(dr("RemoveTF")) Then
                        Item.UseItemStyleForSubItems = True
                        Item.Font = New Font(Item.Font.Name, Item.Font.Size, FontStyle.Strikeout)
                        Item.ForeColor = Color.Silver
                        Item.SubItems.Add("삭제")
                    Else
                        ' The removed flag comes first. After that, a row that is neither read nor
                        ' replied gets the orange-red label, and a reply wins over a read.
                        If Not CBool(dr("ReadTF")) And Not CBool(dr("ReplyTF")) Then
                            Item.SubItems.Add("접수").ForeColor = Color.OrangeRed
                        ElseIf CBool(dr("ReplyTF")) Then
                            Item.SubItems.Add("완료").ForeColor = Color.MediumSeaGreen
                        ElseIf CBool(dr("ReadTF")) Then
                            Item.SubItems.Add("읽음").ForeColor = Color.DodgerBlue
                        Else
                            Item.SubItems.Add("")
                        End If
                    End If

                    Item.SubItems.Add(dr("CustomerTitle").ToString)
                    Item.SubItems.Add(dr("AppMemberName").ToString)
                    Item.SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm"))
                    ' Read and reply dates are filled only when their flag is set and are
                    ' otherwise left empty, so every row has the same number of columns.
                    If CBool(dr("ReadTF")) Then
                        Item.SubItems.Add(RcUserLib.fnFormatDate(dr("ReadDate")))
                    Else
                        Item.SubItems.Add("")
                    End If
                    If CBool(dr("ReplyTF")) Then
                        Item.SubItems.Add(RcUserLib.fnFormatDate(dr("ReplyDate")))
                    Else
                        Item.SubItems.Add("")
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCustomer.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_MemberReq()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Lists join requests filtered by the login's all-member and all-group flags, the
            ' login user key, the selected join status and the keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_SELECT_REQUEST",
                                                  New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                  New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                  New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                  New SqlParameter("@JoinStatus", cboJoinStatus.fnGetSelectedCode),
                                                  New SqlParameter("@SearchKeyword", txtMemberReqKeyword.Text)
                                                  )
            lvMemberReq.BeginUpdate()
            lvMemberReq.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim Item As ListViewItem = lvMemberReq.Items.Add("", 0)
                    Item.UseItemStyleForSubItems = False
                    Item.Tag = New RiverControl.RcCode("", dr)
                    If dr("RegDate") > Now.AddDays(-2) Then Item.ImageIndex = 6
                    ' The first column shows the running intWork counter, not a key from the row.
                    Item.Text = intWork.ToString
                    ' Requested shows in orange-red, registered in green, and rejected or
                    ' cancelled in silver.
                    Select Case dr("JoinStatus").ToString
                        Case "REQ"
                            Item.SubItems.Add("요청").ForeColor = Color.OrangeRed
                        Case "COM"
                            Item.SubItems.Add("등록").ForeColor = Color.MediumSeaGreen
                        Case "REJ"
                            Item.SubItems.Add("거절").ForeColor = Color.Silver
                        Case "CANCEL"
                            Item.SubItems.Add("취소").ForeColor = Color.Silver
                    End Select
                    Item.SubItems.Add(dr("AppMemberName").ToString)
                    Item.SubItems.Add(dr("Relation").ToString)
                    Item.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("MobileNumber").ToString, 1))
                    Item.SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))
                    ' The columns from here on come from the linked member record and are shaded
                    ' light yellow, unlike the request columns before them.
                    Item.SubItems.Add(dr("MemberNo").ToString).BackColor = Color.LightYellow
                    Item.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).BackColor = Color.LightYellow
                    Item.SubItems.Add(dr("CallName").ToString).BackColor = Color.LightYellow
                    Item.SubItems.Add(dr("NickName").ToString).BackColor = Color.LightYellow
                    Item.SubItems.Add(dr("GroupName").ToString).BackColor = Color.LightYellow
                    Item.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF)).BackColor = Color.LightYellow
                    Item.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MOBILE_MASK_LIST_TF)).BackColor = Color.LightYellow
                    Item.SubItems.Add(RcUserLib.fnFormatComma(dr("MemberPoint"))).BackColor = Color.LightYellow
                    Item.SubItems.Add(RcUserLib.fnFormatDate(dr("MemberRegDate"))).BackColor = Color.LightYellow
                    ' The end date is shown only when EndTF is set; otherwise the shaded cell is
                    ' left empty.
                    If CBool(dr("EndTF")) Then
                        Item.SubItems.Add(RcUserLib.fnFormatDate(dr("EndDate"))).BackColor = Color.LightYellow
                    Else
                        Item.SubItems.Add("").BackColor = Color.LightYellow
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMemberReq.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_Album()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Searches albums by the on-screen date range and keyword, and fills one row per album
            ' with its photo count.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_SELECT",
                                                  New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@StartDate", dtpAlbumDate.fnGetStartDate),
                                                  New SqlParameter("@EndDate", dtpAlbumDate.fnGetEndDate),
                                                  New SqlParameter("@SearchKeyword", txtAlbumKeyword.Text)
                                                  )
            lvAlbum.BeginUpdate()
            lvAlbum.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim Item As ListViewItem = lvAlbum.Items.Add("", 0)
                    Item.UseItemStyleForSubItems = False
                    Item.Tag = New RiverControl.RcCode("", dr)
                    If dr("RegDate") > Now.AddDays(-2) Then Item.ImageIndex = 6
                    Item.Text = dr("AlbumKey").ToString
                    Item.SubItems.Add(dr("AlbumName").ToString)
                    Item.SubItems.Add(dr("PhotoCount").ToString)
                    Item.SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAlbum.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_Album_Photo()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Loads the photos of the album chosen by intDataKey into a panel of tiles. This
            ' method reports no progress.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_SELECT",
                                                  New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@AlbumKey", intDataKey)
                                                  )
            ' The old tiles and captions are disposed before the pane is cleared.
            For i As Integer = pnlPhotoList.Controls.Count - 1 To 0 Step -1
                ' Disposing a WinForms control removes it from its parent's collection, so walking
                ' the indices from the end keeps each remaining index valid.
                pnlPhotoList.Controls(i).Dispose()
            Next
            pnlPhotoList.Controls.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim uc As New ucMemberPhoto
                    uc.Margin = New Padding(0, 0, 0, 0)
                    ' Tiles keep a 3:2 shape based on the panel width. For example, a 324-wide
                    ' panel gives 300x200 tiles.
                    uc.Size = New Size(pnlPhotoList.Width - 24, (pnlPhotoList.Width - 24) * 2 / 3)
                    uc.fnSetMemberPhoto(dr("PhotoPath").ToString)
                    pnlPhotoList.Controls.Add(uc)
                    ' Each tile is followed by a caption label with the photo's file name. Its
                    ' 16-pixel bottom margin is the only gap between one photo pair and the next.
                    Dim lbl As New Label
                    lbl.Margin = New Padding(0, 0, 0, 16)
                    lbl.Size = New Size(pnlPhotoList.Width - 24, 24)
                    lbl.Text = dr("PhotoFilename")
                    lbl.Font = Me.Font
                    lbl.TextAlign = ContentAlignment.MiddleCenter
                    pnlPhotoList.Controls.Add(lbl)
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
