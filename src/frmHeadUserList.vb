' Shows the stores that belong to the logged-in head user and lets the operator switch the active
' store, add or edit stores, reorder them, send SMS balance or stock to one store, and export the
' list. On load the status filter is filled, then UpdateList_HeadInfo and UpdateList_HeadUser
' query the database through the shared dt table. Selecting a row stores its UserKey and name in
' form fields, and the edit, transfer and reorder handlers read those fields. The limit and count
' fields are refreshed by UpdateList_HeadInfo and checked by the add handler before any
' registration is allowed.
Imports System.Data.SqlClient

Public Class frmHeadUserList
    ''' <summary>
    ''' Zero means no store is selected, and the modify, SMS, stock and reorder handlers refuse to
    ''' act on zero. After each reload, the row whose UserKey equals this value is selected again.
    ''' </summary>
    Dim intUserKey As Integer = 0 '수정할 스토어 고유값
    Dim strHeadCompanyName As String = ""
    ''' <summary>
    ''' Store limit and current store count for the head user, copied from the last row returned by
    ''' UpdateList_HeadInfo.
    ''' </summary>
    Dim intHeadUserLimit As Integer = 0
    Dim intHeadUserCount As Integer = 0

    Private Sub frmHeadUserList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo key becomes the @StatusUse parameter of the list query, so each entry's second
        ' argument is what the procedure receives.
        cboStatusUseTF.Items.Add(New RiverControl.RcCode("사용 구분", -1))
        cboStatusUseTF.Items.Add(New RiverControl.RcCode("사용", 1))
        cboStatusUseTF.Items.Add(New RiverControl.RcCode("미사용", 0))
        ' Index 1 selects the "사용" entry, so the first list is queried with @StatusUse = 1.
        cboStatusUseTF.SelectedIndex = 1

        ' Runs the header query first, then the list query; both overwrite the shared dt, so they
        ' must not overlap.
        UpdateList_HeadInfo()
        UpdateList_HeadUser()
    End Sub

    Private Sub UpdateList_HeadInfo()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT_HEADUSER", { _
                                    New SqlParameter("@HeadUserKey", VARS_LOGIN_HEADUSER_KEY)})

            If dt.Rows.Count > 0 Then
                ' Every row overwrites the two fields and text boxes, so only the last row's
                ' values are kept.
                For Each dr As DataRow In dt.Rows
                    intHeadUserLimit = CType(dr("HeadUserLimit"), Integer)
                    intHeadUserCount = CType(dr("HeadUserCount"), Integer)

                    txtHeadUserLimit.Text = CType(intHeadUserLimit, String)
                    txtHeadUserCount.Text = CType(intHeadUserCount, String)
                    ' The count turns orange-red once it reaches the limit, using the same
                    ' comparison as the add handler. For example, limit 5 and count 5 gives
                    ' orange-red, while limit 5 and count 4 stays white.
                    If intHeadUserLimit > intHeadUserCount Then
                        txtHeadUserCount.ForeColor = Color.White
                    Else
                        txtHeadUserCount.ForeColor = Color.OrangeRed
                    End If
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_HeadUser()
        Try
            Cursor = Cursors.WaitCursor
            ' Always excludes removed stores (@RemoveTF 0) and filters by the status combo key and
            ' the keyword box, so Enter in the keyword box and the search button produce the same
            ' query.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT_HEADCOMPANY_LIST", { _
                                    New SqlParameter("@HeadUserKey", VARS_LOGIN_HEADUSER_KEY), _
                                    New SqlParameter("@RemoveTF", 0), _
                                    New SqlParameter("@StatusUse", cboStatusUseTF.fnGetSelectedKey), _
                                    New SqlParameter("@SearchKeyword", txtKeyword.Text)})

            ' Suspends repainting while rows are rebuilt; the matching EndUpdate is in Finally, so
            ' the list repaints even if a row fails to convert.
            lvHeadUser.BeginUpdate()
            lvHeadUser.Items.Clear()
            If dt.Rows.Count > 0 Then '검색 데이터 있음
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvHeadUser.Items.Add("", 0)
                    ' Needed so each sub-item can keep its own color, such as the red SMS balance
                    ' or the member-count color.
                    lvItem.UseItemStyleForSubItems = False
                    ' Wraps the whole DataRow in the Tag. sbUserChange and the up/down handlers
                    ' read columns from it, including ones that are never displayed.
                    lvItem.Tag = New RiverControl.RcCode("", dr)

                    ' The main store gets a "(메인)" prefix and steel-blue text.
                    If CType(dr("HeadCompanyTF"), Boolean) Then
                        lvItem.Text = "(메인) " & CType(dr("HeadCompanyName").ToString, String)
                        lvItem.ForeColor = Color.SteelBlue
                    Else
                        lvItem.Text = CType(dr("HeadCompanyName").ToString, String)
                    End If

                    ' The row of the currently active store switches back to a single row style,
                    ' so its sub-item colors are ignored and the whole row shows black on light
                    ' yellow. The header text box also shows this store's name and user name.
                    If VARS_LOGIN_USER_KEY = CType(dr("UserKey"), Integer) Then
                        lvItem.UseItemStyleForSubItems = True
                        lvItem.ImageIndex = 8
                        lvItem.ForeColor = Color.Black
                        lvItem.BackColor = Color.LightYellow
                        txtCurrentStoreName.Text = dr("HeadCompanyName").ToString & " " & dr("UserName").ToString
                    End If

                    '스토어 상세
                    lvItem.SubItems.Add(dr("AddressSido").ToString)
                    lvItem.SubItems.Add(dr("UserName").ToString)
                    lvItem.SubItems.Add(dr("UserEmailId").ToString)
                    ' A zero SMS balance is highlighted in orange-red.
                    If dr("SmsMoney") = 0 Then
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("SmsMoney").ToString)).ForeColor = Color.OrangeRed
                    Else
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("SmsMoney").ToString))
                    End If

                    ' Member usage as a percentage of the limit. 95 of 100 gives 95, shown
                    ' orange-red; 80 gives gold; exactly 70 stays green because both tests are
                    ' strict greater-than.
                    Dim intLimitRate = (dr("MemberCount") / dr("MemberLimit")) * 100
                    If intLimitRate > 90 Then
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberCount").ToString)).ForeColor = Color.OrangeRed
                    ElseIf intLimitRate > 70 Then
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberCount").ToString)).ForeColor = Color.Gold
                    Else
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberCount").ToString)).ForeColor = Color.MediumSeaGreen
                    End If

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberLimit").ToString))
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("PayPriceDay").ToString))
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("PayPriceMonth").ToString))
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(CDate(dr("RegDate"))))

                    '포커스 설정
                    If intUserKey = CType(dr("UserKey"), Integer) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvHeadUser.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbUserChange()
    End Sub

    Private Sub lvHeadUser_DoubleClick(sender As Object, e As EventArgs) Handles lvHeadUser.DoubleClick
        sbUserChange()
    End Sub

    ''' <summary>
    ''' Switches the active store. It copies UserKey, UserEmailId, UserMobile and CompanyTitle from
    ''' the selected row's Tag into the login globals, then calls sbLoginUserConfig. The globals
    ''' must be set before that call, which works from them. Setting DialogResult afterwards closes
    ''' this dialog with OK.
    ''' </summary>
    Private Sub sbUserChange()
        If lvHeadUser.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("변경할 스토어를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim mycode As RiverControl.RcCode
            ' Uses SelectedItems(0) rather than intUserKey, so a double-click always acts on the
            ' clicked row.
            mycode = RiverControl.RcCode.fnCtype(lvHeadUser.SelectedItems(0).Tag)

            VARS_LOGIN_USER_KEY = CType(mycode.fnCode("UserKey"), Integer)
            VARS_LOGIN_USER_ID = CType(mycode.fnCode("UserEmailId"), String)
            VARS_LOGIN_USER_MOBILE = CType(mycode.fnCode("UserMobile"), String)
            VARS_LOGIN_COMPANY_TITLE = CType(mycode.fnCode("CompanyTitle"), String)

            FUNC_LOGIN.sbLoginUserConfig()
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub txtKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtKeyword.KeyEnter
        UpdateList_HeadUser()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_HeadUser()
    End Sub

    ''' <summary>
    ''' Re-reads limit and count first so the check uses fresh numbers. If the store limit is not
    ''' reached, registration opens directly. Otherwise the payment chain runs: choose an option,
    ''' enter payer details, choose a method, then pay. Registration opens only if the payment is
    ''' then confirmed.
    ''' </summary>
    Private Sub btnHeadUserAdd_Click(sender As Object, e As EventArgs) Handles btnHeadUserAdd.Click
        Dim boolLimitPass As Boolean = False
        Try
            '회원수 등록제한 확인
            UpdateList_HeadInfo()
            If intHeadUserLimit <= intHeadUserCount Then
                '스토어 추가 결제 모듈
                Dim popHeadLimitPay As New frmHeadUserLimitPay
                If popHeadLimitPay.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim popSmsPaystep2 As New frmSmsPayStep2("")
                    If popSmsPaystep2.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Payer name, mobile and email come from step 2, and the price comes from
                        ' the limit dialog, so step 2 must close with OK before step 3 is built.
                        Dim popSmsPayStep3 As New frmSmsPayStep3(VARS_LOGIN_HEADUSER_KEY, popSmsPaystep2.fnGetUserName, popSmsPaystep2.fnGetUserMobile, popSmsPaystep2.fnGetUserEmail, "headuser", "매장 제한 해제", popHeadLimitPay.fnGetPayPrice, False)
                        popSmsPayStep3.LimitIdx = popHeadLimitPay.fnGetLimitIdx
                        ' The chosen limit index also becomes the displayed option text, for
                        ' example 3 becomes "3개".
                        popSmsPayStep3.PayOption = CType(popHeadLimitPay.fnGetLimitIdx, String) & "개"
                        If popSmsPayStep3.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The bank-deposit method ("무통장") only shows deposit details and
                            ' leaves boolLimitPass False, so no registration form opens in that
                            ' case.
                            If popSmsPayStep3.fnGetPayMethod = "무통장" Then
                                Dim popmixbank As New RiverControl.frmCalroFenBankView(popSmsPaystep2.fnGetUserName, popHeadLimitPay.fnGetPayPrice, My.Resources.vitamin_icon)
                                popmixbank.ShowDialog()
                            Else
                                Dim popSmsPayResult As New frmSmsPayResult(popSmsPayStep3.fnGetPayKey, popSmsPaystep2.fnGetUserName, popSmsPaystep2.fnGetUserMobile, "매장 제한 해제", popHeadLimitPay.fnGetPayPrice, popSmsPayStep3.fnGetPayReqUrl)
                                popSmsPayResult.ShowDialog()

                                '결제완료 확인
                                Try
                                    ' After the result dialog closes, the payment is looked up by
                                    ' its key. A positive scalar counts as paid and unlocks
                                    ' registration. Any exception in this check is discarded
                                    ' without a message, and boolLimitPass stays False.
                                    Dim intPayKey As Integer = DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK", { _
                                                                        New SqlParameter("@ProjectKey", 15), _
                                                                        New SqlParameter("@PayKey", popSmsPayStep3.fnGetPayKey)})

                                    If intPayKey > 0 Then
                                        FUNC_MSGBOX.ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                                        boolLimitPass = True
                                    Else
                                        FUNC_MSGBOX.ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                                    End If
                                Catch ex As Exception
                                End Try

                            End If
                        End If
                    End If
                End If
            Else
                boolLimitPass = True
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' Registration runs in its own Try, so its errors are reported separately from payment
        ' errors. The list reloads only when the register form returns OK.
        Try
            If boolLimitPass Then
                Dim popUserAdd As New frmHeadUserRegister
                If popUserAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    UpdateList_HeadUser()
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnHeadUserModify_Click(sender As Object, e As EventArgs) Handles btnHeadUserModify.Click
        If intUserKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 스토어를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Passes the selected key to the register form, which edits that store instead of
            ' creating one.
            Dim popHeadUserModify As New frmHeadUserRegister(intUserKey)
            If popHeadUserModify.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateList_HeadUser()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSmsMoneySend_Click(sender As Object, e As EventArgs) Handles btnSmsMoneySend.Click
        If intUserKey = 0 Then
            FUNC_MSGBOX.ShowMsg("대상 스토어를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The selected store is compared with the head user key, so the main store cannot receive
        ' an SMS balance transfer.
        If intUserKey = VARS_LOGIN_HEADUSER_KEY Then
            FUNC_MSGBOX.ShowMsg("메인 스토어를 이전 대상으로 지정할 수 없습니다.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            Dim popHeadUserSmsTrans As New frmHeadUserSmsTrans
            ' The receiving store key is assigned before ShowDialog so the transfer form can use
            ' it when it opens.
            popHeadUserSmsTrans.intRcvUserKey = intUserKey
            If popHeadUserSmsTrans.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateList_HeadUser()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Works on all stores, so no row needs to be selected.
    ''' </summary>
    Private Sub btnMemberLimitAdjust_Click(sender As Object, e As EventArgs) Handles btnMemberLimitAdjust.Click
        Try
            Dim popMemberLimitAdjust As New frmMemberLimitAdjust
            If popMemberLimitAdjust.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateList_HeadUser()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnHeadUserStockMove_Click(sender As Object, e As EventArgs) Handles btnHeadUserStockMove.Click
        If intUserKey = 0 Then
            FUNC_MSGBOX.ShowMsg("대상 스토어를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim popHeadUserStockMove As New frmHeadUserStockMove
            popHeadUserStockMove.intUserKey1 = intUserKey
            ' The name comes from the last selection change, together with intUserKey.
            popHeadUserStockMove.strStoreName1 = strHeadCompanyName
            popHeadUserStockMove.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnHeadUserUp_Click(sender As Object, e As EventArgs) Handles btnHeadUserUp.Click
        ' Both checks are needed: intUserKey can still hold a value after the list loses its
        ' selection.
        If intUserKey = 0 Or lvHeadUser.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 스토어를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim swapHeadUserKey As Integer = 0
            ' The top row cannot move up, and nothing happens then. Otherwise the selected store
            ' swaps places with the row directly above it in the filtered list, and the reload
            ' reselects the moved store through intUserKey.
            If lvHeadUser.SelectedItems(0).Index > 0 Then
                swapHeadUserKey = CType(RiverControl.RcCode.fnCtype(lvHeadUser.Items(lvHeadUser.SelectedItems(0).Index - 1).Tag).fnCodeRow("UserKey"), Integer)
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_HEADINFO_UPDATE_SWAP", { _
                                           New SqlParameter("@Key1", intUserKey), _
                                           New SqlParameter("@Key2", swapHeadUserKey)
                   })
                UpdateList_HeadUser()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnHeadUserDown_Click(sender As Object, e As EventArgs) Handles btnHeadUserDown.Click
        If intUserKey = 0 Or lvHeadUser.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 스토어를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim swapHeadUserKey As Integer = 0
            ' Mirror of the up handler: the last row cannot move down, and otherwise the selected
            ' store swaps with the row directly below it.
            If lvHeadUser.SelectedItems(0).Index < lvHeadUser.Items.Count - 1 Then
                swapHeadUserKey = CType(RiverControl.RcCode.fnCtype(lvHeadUser.Items(lvHeadUser.SelectedItems(0).Index + 1).Tag).fnCodeRow("UserKey"), Integer)
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_HEADINFO_UPDATE_SWAP", { _
                                           New SqlParameter("@Key1", intUserKey), _
                                           New SqlParameter("@Key2", swapHeadUserKey)
                   })
                UpdateList_HeadUser()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' Exports the list as it is shown, so the current filter and keyword apply, using the code
        ' page from the application settings.
        RiverControl.RcExcel.fnExcelOutput(lvHeadUser, "스토어 목록", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub lvHeadUser_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvHeadUser.SelectedIndexChanged
        ' Updates the selection fields used by the modify, SMS, stock and reorder handlers, and
        ' also runs when a reload reselects a row.
        intUserKey = CType(lvHeadUser.fnSelectKey("UserKey"), Integer)
        strHeadCompanyName = CType(lvHeadUser.fnSelectKey("HeadCompanyName"), String)
    End Sub
End Class
