' Fills the member detail pane with three things: the member's tag labels, the summary counts, and
' the list on whichever tab is selected. A tab change or a new member goes through
' update_info_detail. With no member it clears the selected tab's list. Otherwise it starts
' BackgroundWorker1, whose DoWork runs on the control's thread and calls the fill method for that
' tab. The state shared across these methods is intMemberKey (the member wanted),
' intDisplayDataKey (the member last loaded) and dtData (the most recent query result).
' RunWorkerCompleted compares the two keys and reloads whenever the member changed during a run.
Imports System.Data.SqlClient
Imports RiverControl
Partial Public Class ucMemberInfoDetail
    Inherits UserControl

    ''' <summary>
    ''' Rebuilds the tag panel from CS_MEMBER_TAG_SELECT: one auto-sized label per tag, then an
    ''' optional edit label at the end.
    ''' </summary>
    Private Sub update_info_tag()

        Try
            dtMemberTag = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_TAG_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey))

            ' Walks backwards because disposing a control removes it from its parent's Controls
            ' collection, so forward indices would skip items. Each font is captured before
            ' disposal and freed afterwards, because each tag label was given its own Font object.
            For i As Integer = pnlMemberTags.Controls.Count - 1 To 0 Step -1
                Dim oldCtl As Control = pnlMemberTags.Controls(i)
                Dim oldFont As Font = oldCtl.Font
                oldCtl.Dispose()
                ' A font that is the panel's own, which a child can inherit, is left alone so the
                ' panel keeps a usable font.
                If oldFont IsNot pnlMemberTags.Font Then oldFont.Dispose()
            Next
            pnlMemberTags.Controls.Clear()

            Dim lbl As Label
            If dtMemberTag.Rows.Count > 0 Then
                For Each dr As DataRow In dtMemberTag.Rows
                    lbl = New Label
                    With lbl
                        ' A stored color of -1 selects the default blue palette instead of a
                        ' custom color.
                        If dr("TagBackColor") = -1 Then
                            .BackColor = Color.AliceBlue
                            .ForeColor = Color.SteelBlue
                        Else
                            ' The column holds a packed ARGB integer. The foreground becomes the
                            ' same hue at 40% of each channel, so a back color of (200,150,100)
                            ' gives an opaque (80,60,40) text color.
                            .BackColor = Color.FromArgb(dr("TagBackColor"))
                            .ForeColor = Color.FromArgb(.BackColor.R * 0.4, .BackColor.G * 0.4, .BackColor.B * 0.4)
                        End If
                        .Margin = New Padding(0, 0, 8, 8)
                        .Padding = New Padding(8, 4, 8, 4)
                        .Font = New Font("맑은 고딕", 9.75, FontStyle.Bold)
                        ' Tag text is shown with a leading "#", so a tag stored as VIP displays as
                        ' #VIP.
                        .Text = "#" & dr("TagName")
                        .TextAlign = ContentAlignment.MiddleCenter
                        .AutoSize = True

                    End With
                    pnlMemberTags.Controls.Add(lbl)
                Next

            End If

            Try

                ' The edit label appears only with this permission and is added after the tags, so
                ' it always ends the flow. Clicking it calls sbTagSet. Because the label is
                ' disposed on the next rebuild, its handler does not pile up.
                If VARS_PERMIT_INFO_ADD_TF Then
                    lbl = New Label
                    With lbl
                        .BackColor = Color.WhiteSmoke
                        .ForeColor = Color.Black
                        .Margin = New Padding(0, 0, 8, 8)
                        .Padding = New Padding(8, 4, 8, 4)
                        .Font = New Font("맑은 고딕", 9.75, FontStyle.Bold)
                        .Text = "태그수정"
                        .TextAlign = ContentAlignment.MiddleCenter
                        .Cursor = Cursors.Hand
                        .AutoSize = True
                        AddHandler .Click, Sub()
                                               sbTagSet()
                                           End Sub
                    End With
                    pnlMemberTags.Controls.Add(lbl)
                End If

            Catch ex As Exception

            End Try

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the payment, reservation and counsel counts, but only while the summary panel is
    ''' visible. Each pair of boxes is written only when both its menu flag and its use flag are
    ''' true; other boxes and an empty result leave the previous text in place. If several rows come
    ''' back, the last one wins.
    ''' </summary>
    Private Sub update_info_summary()

        Try
            If pnlSummaryInfo.Visible Then
                dtMemberSub = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SUM", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey))
                If dtMemberSub.Rows.Count > 0 Then
                    For Each dr As DataRow In dtMemberSub.Rows

                        If VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF Then
                            txtMemberPayCnt.Text = RiverControl.RcUserLib.fnFormatComma(dr("PayCnt").ToString)
                            txtMemberPaySum.Text = RiverControl.RcUserLib.fnFormatComma(dr("PayPrice").ToString)
                        End If
                        If VARS_MENU_RESERVE_TF And VARS_USE_RESERVE_TF Then
                            txtMemberReserveCnt.Text = RiverControl.RcUserLib.fnFormatComma(dr("ReserveCnt").ToString)
                            txtMemberReserveNoShow.Text = RiverControl.RcUserLib.fnFormatComma(dr("ReserveNoShow").ToString)
                        End If
                        If VARS_MENU_COUNSEL_TF And VARS_USE_COUNSEL_TF Then
                            txtMemberCounselCnt.Text = RiverControl.RcUserLib.fnFormatComma(dr("CounselCnt").ToString)
                            txtMemberCounselDoing.Text = RiverControl.RcUserLib.fnFormatComma(dr("CounselDoing").ToString)
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Resetting intDisplayDataKey to 0 makes update_info_detail reload even when the member is
    ''' unchanged, since its guard compares that key with intMemberKey. The selected tab's name is
    ''' stored in My.Settings.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' With no tab pages, SelectedTab would be Nothing and the name lookup below would fail.
        If TabControl1.TabPages.Count = 0 Then Exit Sub

        Try
            intDisplayDataKey = 0
            intMemberDataKey = 0
            My.Settings.DEFAULT_TAB_MEMBERINFO = CType(TabControl1.SelectedTab, TabPage).Name

            update_info_detail()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Does nothing until FORM_LOAD_COMPLETE_TF is set. Otherwise it either clears the current tab
    ''' or hands the load to the background worker.
    ''' </summary>
    Private Sub update_info_detail()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        ' With no member selected (key 0), only the selected tab's list and status strip are
        ' emptied; no query is made.
        If intMemberKey = 0 AndAlso TabControl1.TabPages.Count > 0 Then
            Select Case TabControl1.SelectedTab.Name
                Case tabMemberPayNewService.Name
                    lvPayNewService.Items.Clear()
                    stMemberPayNewService.fnClear()

                Case tabMemberPayNew.Name
                    lvPayNewProduct.Items.Clear()
                    stPayNewProduct.fnClear()

                Case tabMemberPayRent.Name
                    lvPayNewRent.Items.Clear()
                    stPayNewRent.fnClear()

                Case tabMemberPayTransaction.Name
                    lvPayNew.Items.Clear()
                    stPayNew.fnClear()

                Case tabMemberPayment.Name
                    lvMemberInfoPayment.Items.Clear()
                    stMemberInfoPayment.fnClear()

                Case tabMemberMemo.Name
                    lvMemberInfoMemo.Items.Clear()
                    stMemberInfoMemo.fnClear()

                Case tabMemberPlan.Name
                    lvMemberInfoPlan.Items.Clear()
                    stMemberInfoPlan.fnClear()

                Case tabMemberReserve.Name
                    lvMemberInfoReserve.Items.Clear()
                    stMemberInfoReserve.fnClear()

                Case tabMemberCounsel.Name
                    lvMemberInfoCounsel.Items.Clear()
                    stMemberInfoCounsel.fnClear()

                Case tabMemberAttend.Name
                    lvMemberInfoAttend.Items.Clear()
                    stMemberInfoAttend.fnClear()

                Case tabMemberPoint.Name
                    lvMemberInfoPoint.Items.Clear()
                    stMemberInfoPoint.fnClear()

                Case tabMemberLogis.Name
                    lvMemberInfoLogis.Items.Clear()
                    stMemberInfoLogis.fnClear()

                Case tabMemberMessage.Name
                    lvMemberInfoTalk.Items.Clear()
                    stMemberInfoTalk.fnClear()

                Case tabMemberCall.Name
                    lvMemberInfoCall.Items.Clear()
                    stMemberInfoCall.fnClear()

                Case tabMemberFile.Name
                    lvMemberInfoFile.Items.Clear()
                    stMemberInfoFile.fnClear()

            End Select

        Else

            ' Skips the reload when this member is already shown. For example, if both keys are
            ' 15, nothing happens; after a tab change sets intDisplayDataKey to 0, the load goes
            ' ahead.
            If intDisplayDataKey = intMemberKey Then Exit Sub

            ' BackgroundWorker 실행
            If BackgroundWorker1.IsBusy = False Then
                ' A busy worker is not restarted. Instead, RunWorkerCompleted calls back here when
                ' the keys differ, so the latest request runs after the current one.
                BackgroundWorker1.RunWorkerAsync()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Catches requests made during a run. If the member changed mid-run, or a tab change reset
    ''' intDisplayDataKey to 0, the keys differ and the load repeats for the current state.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' BackgroundWorker완료 후

        If intDisplayDataKey <> intMemberKey Then
            update_info_detail()
        End If


    End Sub

    ''' <summary>
    ''' The call re-enters itself on the control's thread through Invoke. Invoke is synchronous, so
    ''' the worker thread waits until the fill ends, and RunWorkerCompleted fires only after the
    ''' list is built.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' Mono's ListView, unlike Windows' (which hands each row to the list's own thread), takes no
        ' rows safely from another thread: a redraw meanwhile paints a red cross. The lists fill on
        ' the control's thread.
        If InvokeRequired Then
            Invoke(New Action(Sub() BackgroundWorker1_DoWork(sender, e)))
            Exit Sub
        End If
        ' BackgroundWorker실행
        intDisplayDataKey = intMemberKey

        ' Tabs not listed here load nothing, yet the key above is still marked as displayed.
        Select Case TabControl1.SelectedTab.Name
            Case tabMemberPayNewService.Name
                UpdateList_Member_PayNew_Service()

            Case tabMemberPayNew.Name
                UpdateList_Member_PayNew()

            Case tabMemberPayRent.Name
                UpdateList_Member_PayNew_Rent()

            Case tabMemberPayTransaction.Name
                UpdateList_Member_PayTransaction()

            Case tabMemberPayment.Name
                UpdateList_Member_Payment()

            Case tabMemberMemo.Name
                UpdateList_Member_Memo()

            Case tabMemberPlan.Name
                UpdateList_Member_Plan()

            Case tabMemberReserve.Name
                UpdateList_Member_Reserve()

            Case tabMemberCounsel.Name
                UpdateList_Member_Counsel()

            Case tabMemberAttend.Name
                UpdateList_Member_Attend()

            Case tabMemberPoint.Name
                UpdateList_Member_Point()

            Case tabMemberLogis.Name
                UpdateList_Member_Logis()

            Case tabMemberMessage.Name
                UpdateList_Member_Message()

            Case tabMemberCall.Name
                UpdateList_Member_Call()

            Case tabMemberFile.Name
                UpdateList_Member_File()

        End Select

    End Sub

    Private Sub UpdateList_Member_PayNew_Service()

        If Not FORM_LOAD_COMPLETE_TF Then Exit Sub

        Try
            Cursor = Cursors.WaitCursor

            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHSERVICE",
                                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                               New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                               New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                               New SqlParameter("@MemberKey", intMemberKey),
                                               New SqlParameter("@ViewExpireTF", chkProductStatusTF.Checked))

            ' BeginUpdate holds off redraws while rows are added. The matching EndUpdate sits in
            ' Finally, so the list repaints even after an error.
            lvPayNewService.BeginUpdate()
            lvPayNewService.Items.Clear()

            Dim strProduct As String = ""
            Dim fColor As Color = Color.Black
            If dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows

                    Dim itmX As ListViewItem = lvPayNewService.Items.Add("", 0)
                    ' Without this line the item's ForeColor would override the colors set on
                    ' individual subitems below.
                    itmX.UseItemStyleForSubItems = False
                    itmX.Tag = New RcCode("", dr)

                    ' The first column names the product kind (period, coupon, time, sale or
                    ' rental) in its own color. Any other type leaves the text empty and black.
                    Select Case CType(dr("ProductType"), PRODUCTTYPE)
                        Case PRODUCTTYPE.SERVICE
                            itmX.Text = "기간"
                            itmX.ForeColor = Color.DodgerBlue
                        Case PRODUCTTYPE.COUP
                            itmX.Text = "쿠폰"
                            itmX.ForeColor = Color.OrangeRed
                        Case PRODUCTTYPE.TIME
                            itmX.Text = "시간"
                            itmX.ForeColor = Color.MediumOrchid
                        Case PRODUCTTYPE.PRODUCT, PRODUCTTYPE.GOODS
                            itmX.Text = "판매"
                            itmX.ForeColor = Color.MediumSeaGreen
                        Case PRODUCTTYPE.RENT
                            itmX.Text = "대여"
                            itmX.ForeColor = Color.DarkOrange
                    End Select

                    ' Reset for each row, so one row's expired mark does not carry over to the
                    ' next.
                    strProduct = ""
                    fColor = Color.Black
                    Select Case CType(dr("ProductType"), PRODUCTTYPE)
                        Case PRODUCTTYPE.SERVICE    ' 기간
                            ' Both sides are formatted to yyyy-MM-dd and parsed back, which drops
                            ' the time of day. A limit at 18:00 today therefore equals today and
                            ' is not expired until tomorrow.
                            If CType(CType(dr("LimitDate"), Date).ToString("yyyy-MM-dd"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Then
                                strProduct = "[만기] "
                                fColor = Color.DarkGray
                            End If
                        Case PRODUCTTYPE.COUP    ' 쿠폰
                            ' Coupons also count as expired when no uses remain, even before their
                            ' limit date.
                            If CType(CType(dr("LimitDate"), Date).ToString("yyyy-MM-dd"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Or dr("RemainCount") = 0 Then
                                strProduct = "[만기] "
                                fColor = Color.DarkGray
                            End If
                        Case PRODUCTTYPE.TIME    ' 시간
                            ' Time products likewise count as expired once their remaining time
                            ' reaches 0.
                            If CType(CType(dr("LimitDate"), Date).ToString("yyyy-MM-dd"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Or dr("RemainTime") = 0 Then
                                strProduct = "[만기] "
                                fColor = Color.DarkGray
                            End If
                    End Select

                    itmX.SubItems.Add(strProduct & dr("ProductName").ToString).ForeColor = fColor
                    itmX.SubItems.Add(dr("OptionName").ToString)
                    itmX.SubItems.Add(dr("PayCount").ToString)
                    itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("StartDate")))

                    ' The limit date turns red whenever it has passed, whatever the product type.
                    If CType(CType(dr("LimitDate"), Date).ToString("yyyy-MM-dd"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Then
                        itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate"))).ForeColor = Color.OrangeRed
                    Else
                        itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                    End If

                    ' The remaining column shows uses for coupons, and minutes or hours for time
                    ' products depending on LimitMinuteTF. Other types get an empty cell so the
                    ' memo still lands in the last column.
                    If CType(dr("ProductType"), PRODUCTTYPE) = PRODUCTTYPE.SERVICE Then
                        itmX.SubItems.Add("")
                    ElseIf CType(dr("ProductType"), PRODUCTTYPE) = PRODUCTTYPE.COUP Then
                        itmX.SubItems.Add(dr("RemainCount").ToString & "회")
                    ElseIf CType(dr("ProductType"), PRODUCTTYPE) = PRODUCTTYPE.TIME Then
                        If dr("LimitMinuteTF") Then
                            itmX.SubItems.Add(dr("RemainTime").ToString & "분")
                        Else
                            itmX.SubItems.Add(dr("RemainTime").ToString & "시간")
                        End If
                    Else
                        itmX.SubItems.Add("")
                    End If

                    itmX.SubItems.Add(dr("EtcMemo").ToString)

                Next
            End If

            ' The status strip shows the row count followed by the count suffix, such as 3건.
            stMemberPayNewService.fnClear()
            stMemberPayNewService.fnSetText1(CStr(dtData.Rows.Count) & "건")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvPayNewService.EndUpdate()
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub UpdateList_Member_PayNew_Rent()

        If Not FORM_LOAD_COMPLETE_TF Then Exit Sub

        Try
            Cursor = Cursors.WaitCursor

            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                               New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                               New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                               New SqlParameter("@MemberKey", intMemberKey),
                                               New SqlParameter("@ProductType", PRODUCTTYPE.RENT),
                                               New SqlParameter("@ReturnTF", chkRentStatusTF.Checked),
                                               New SqlParameter("@StartDate", IIf(chkMemberInfoRent.Checked, dtpMemberInfoRent.fnGetStartDate, DBNull.Value)),
                                               New SqlParameter("@EndDate", dtpMemberInfoRent.fnGetEndDate))

            lvPayNewRent.BeginUpdate()
            lvPayNewRent.Items.Clear()

            Dim intDay As Integer = 0
            If dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows
                    Dim itmX As ListViewItem = lvPayNewRent.Items.Add("", 0)
                    itmX.UseItemStyleForSubItems = False

                    itmX.Tag = New RcCode("", dr)

                    ' Status is checked in order: returned first, then overdue if the limit is
                    ' before today's midnight, otherwise still on rental. So a limit of yesterday
                    ' 23:00 counts as overdue.
                    If CBool(dr("ReturnTF")) Then
                        itmX.Text = "반납"
                        itmX.ForeColor = Color.DodgerBlue
                    ElseIf CType(dr("LimitDate"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Then
                        itmX.Text = "연체"
                        itmX.ForeColor = Color.OrangeRed
                    Else
                        itmX.Text = "대여"
                        itmX.ForeColor = Color.MediumSeaGreen
                    End If

                    itmX.SubItems.Add(dr("ProductName").ToString)
                    itmX.SubItems.Add(dr("OptionName").ToString)
                    itmX.SubItems.Add(dr("PayCount").ToString)
                    itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("StartDate")))

                    ' Both branches add the same three columns (limit date, days, return date),
                    ' leaving the unused one blank so later columns stay aligned.
                    If CBool(dr("ReturnTF")) Then
                        itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                        itmX.SubItems.Add("")
                        itmX.SubItems.Add(RcUserLib.fnFormatDate(dr("ReturnDate")))
                    Else
                        ' Counts days from today to the limit: positive means days left, negative
                        ' means days overdue. With midnight limit dates, a limit three days ahead
                        ' gives 3 in green, and one two days past gives -2 in red.
                        intDay = DateDiff(DateInterval.Day, CType(Now.ToString("yyyy-MM-dd"), Date), CType(dr("LimitDate"), Date))

                        If CType(dr("LimitDate"), Date) < CType(Now.ToString("yyyy-MM-dd"), Date) Then
                            itmX.SubItems.Add(RcUserLib.fnFormatDate(CType(dr("LimitDate"), Date))).ForeColor = Color.OrangeRed
                            itmX.SubItems.Add(intDay).ForeColor = Color.OrangeRed
                        Else
                            itmX.SubItems.Add(RcUserLib.fnFormatDate(CType(dr("LimitDate"), Date)))
                            itmX.SubItems.Add(intDay).ForeColor = Color.MediumSeaGreen
                        End If

                        itmX.SubItems.Add("")
                    End If


                    ' The memo always fills the last column, after the date and day columns added
                    ' above.
                    itmX.SubItems.Add(dr("EtcMemo").ToString)
                Next
            End If

            stPayNewRent.fnClear()
            stPayNewRent.fnSetText1(CStr(dtData.Rows.Count) & "건")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvPayNewRent.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub



End Class
