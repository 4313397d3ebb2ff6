' Two methods rebuild the pnlGallery card view from a stored-procedure result. One lists
' registered photos, filtered by date range and keyword; the other lists members, filtered by
' status, user, group, tag, age, gender, registration reason, channel and keyword. Both store the
' result in the shared dt field, hide and clear the panel, reset strSelectedCounsel, then add one
' 320x240 ucCounselItem per row, each wired to CounselSelected. A warning appears when 500 or more
' rows come back. The Finally block restores panel visibility and the cursor whether the load
' succeeds or fails through fnErrorReport.
Imports System.Data.SqlClient
Partial Public Class ucMemberList
    Inherits uc00UserControl

#Region "사진 앨범 리스트 업데이트"
    Private Sub UpdateList_AlbumReg()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Every "%" is stripped from the typed keyword before it is passed as @SearchKeyword,
            ' and the date bounds come from the dtpPhotoRegDate control's start and end helpers.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PHOTO_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@ImportantTF", blnImportantTF),
                                            New SqlParameter("@StartDate", dtpPhotoRegDate.fnGetStartDate),
                                            New SqlParameter("@EndDate", dtpPhotoRegDate.fnGetEndDate),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchPhoto.Text.Replace("%", "")))

            ' The panel stays hidden while it is cleared and refilled, and Finally shows it again
            ' on both the success and the error path.
            pnlGallery.Visible = False
            pnlGallery.Controls.Clear()
            ' The previous items are removed, so the remembered selection is cleared with them.
            strSelectedCounsel = ""
            Dim item As ucCounselItem
            Dim i As Integer = 0
            If Not dt.Rows.Count <= 0 Then
                ' An empty filter returns every row in table order, unlike the member album, which
                ' sorts.
                For Each row As DataRow In dt.Select("")
                    item = New ucCounselItem
                    ' i counts the items added, so names and tab order follow row order; for
                    ' example, the third row becomes Member_2 with TabIndex 2.
                    item.Name = "Member_" & i
                    item.Size = New Size(320, 240)
                    ' This call passes the photo key, whereas the member album passes PhotoTF and
                    ' PhotoRegDate.
                    item.fnSetMember(row("MemberKey"), row("PhotoKey"))
                    item.fnSetCounselText(row("MemberNo").ToString,
                                          FUNC_MEMBER.fnGetName(row("MemberKey"), row("MemberName")),
                                          row("NickName").ToString,
                                          row("PhotoMemo").ToString)
                    item.dtpPhotoRegDate = row("PhotoRegDate")
                    item.TabIndex = i
                    ' Only newly created items get the handler, because all earlier items were
                    ' removed by Clear above.
                    AddHandler item.Selected, AddressOf CounselSelected
                    pnlGallery.Controls.Add(item)
                    i += 1
                Next
            End If

            ' The count is checked after the gallery is built, so the message reports the actual
            ' row count; a result of exactly 500 rows already triggers it.
            If dt.Rows.Count >= 500 Then
                ShowMsg("앨범은 최대 " & dt.Rows.Count & "명의 회원만 조회됩니다. 검색 조건을 주어 검색 범위를 좁히기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


            ' Leaving here still runs the Finally block, so the panel and cursor are restored.
            Exit Sub
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlGallery.Visible = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

    Private Sub UpdateList_Album()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Combo filters are read in different ways: some through fnGetSelectedKey, the user
            ' name through its text value, and the rest through fnGetComboValue.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_ALBUM",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusAlbum.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RiverControl.RcCode.fnGetComboTextValue(cboUserNameAlbum)),
                                            New SqlParameter("@MemberGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemberGroupAlbum)),
                                            New SqlParameter("@MemberTagKey", cboMemberTagAlbum.fnGetSelectedKey),
                                            New SqlParameter("@AgeRange", RiverControl.RcCode.fnGetComboValue(cboAgeRangeAlbum)),
                                            New SqlParameter("@Gender", RiverControl.RcCode.fnGetComboValue(cboGenderAlbum)),
                                            New SqlParameter("@RegReasonKey", RiverControl.RcCode.fnGetComboValue(cboRegReasonAlbum)),
                                            New SqlParameter("@AdverChannelKey", RiverControl.RcCode.fnGetComboValue(cboAdverChannelAlbum)),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchAlbum.Text.Replace("%", "")))

            pnlGallery.Visible = False
            pnlGallery.Controls.Clear()
            strSelectedCounsel = ""
            Dim item As ucCounselItem
            Dim i As Integer = 0
            If Not dt.Rows.Count <= 0 Then
                ' Rows are ordered by VARS.VARS_DEFAULT_SORT before the items are created, so
                ' names and TabIndex follow that order.
                For Each row As DataRow In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    item = New ucCounselItem
                    item.Name = "Member_" & i
                    item.Size = New Size(320, 240)
                    item.fnSetMember(row("MemberKey"), row("PhotoTF"), row("PhotoRegDate"))
                    item.fnSetCounselText(row("MemberNo").ToString,
                                          FUNC_MEMBER.fnGetName(row("MemberKey"), row("MemberName")),
                                          row("NickName").ToString,
                                          RiverControl.RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    item.TabIndex = i
                    AddHandler item.Selected, AddressOf CounselSelected
                    pnlGallery.Controls.Add(item)
                    i += 1
                Next
            End If

            ' This uses the same 500-row threshold and message as the photo album.
            If dt.Rows.Count >= 500 Then
                ShowMsg("앨범은 최대 " & dt.Rows.Count & "명의 회원만 조회됩니다. 검색 조건을 주어 검색 범위를 좁히기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


            Exit Sub
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The panel is shown again even if the query or item creation threw.
            pnlGallery.Visible = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
