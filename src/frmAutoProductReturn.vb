' Handles product returns from a barcode scanner: keystrokes build up in a barcode buffer until
' Enter, and then a stored procedure looks up the open rentals for that barcode. One match is
' returned at once, several matches open a selection dialog, and no match shows a message. After a
' successful return, the member's remaining rentals are listed with their days left. A timer
' counts down intMessage on each tick and clears the form when the count reaches zero.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmAutoProductReturn

    ''' <summary>
    ''' Member whose product was last returned; 0 means none, which skips reloading the rental list.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Keystroke buffer for the scanned barcode; it is emptied after every search attempt.
    ''' </summary>
    Dim strBarCode As String = ""
    ''' <summary>
    ''' Countdown in timer ticks before the form is reset. It is 30 at start and after a successful
    ''' return, and 10 once typing begins.
    ''' </summary>
    Dim intMessage As Integer = 30
    Private Sub frmAutoProductReturn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Enter with a non-empty buffer runs the search and Escape is ignored. Every other character,
    ''' control characters included, is appended to the buffer.
    ''' </summary>
    Private Sub frmProductSearchBarcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        txtMessage.Visible = False

        If e.KeyChar = Chr(13) Then
            If strBarCode.Length > 0 Then
                Call sbProductSearch()
            End If
        ElseIf e.KeyChar = Chr(27) Then

        Else
            ' Typing restarts a short countdown, so a partial barcode left idle is cleared after
            ' 10 ticks.
            intMessage = 10
            strBarCode += e.KeyChar
        End If

        txtBarcode.Text = strBarCode

    End Sub

    ''' <summary>
    ''' Replaces the member number and name captions only when custom names are configured.
    ''' </summary>
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        End If
    End Sub

    Private Sub sbProductSearch()
        Try

            Cursor = Cursors.WaitCursor

            ' The result goes into dt, which sbProductReturn later overwrites with the member's
            ' rental list.
            dt = dbconn.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_RETURN", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@BarCode", strBarCode) _
                                            )

            Select Case dt.Rows.Count
                Case 1
                    ' Runs exactly once here, since this case needs a single row.
                    For Each dr As DataRow In dt.Rows
                        intMemberKey = dr("MemberKey")
                        txtMemberNo.Text = dr("MemberNo").ToString
                        txtMemberName.Text = dr("MemberName").ToString
                        txtProductName.Text = dr("ProductName").ToString
                        txtProductOption.Text = dr("OptionName").ToString
                        txtPayCount.Text = dr("PayCount").ToString
                        txtLimitDate.Text = RcUserLib.fnFormatDate(dr("StartDate")) & " ~ " & RcUserLib.fnFormatDate(dr("LimitDate"))

                        ' The payment key identifies which rental is marked as returned.
                        Call sbProductReturn(dr("PaymentKey"))
                    Next

                Case Is > 1
                    Try
                        ' Several rentals match the barcode, so the user picks one in a dialog
                        ' built from the same rows.
                        Using _frm As New frmAutoProductReturnMemberSelect(dt)
                        If _frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            intMemberKey = _frm.fnGetMemberKey()

                            Dim _rc As RcCode = _frm.fnGetData()

                            txtMemberNo.Text = _rc.fnCode("MemberNo").ToString()
                            txtMemberName.Text = _rc.fnCode("MemberName").ToString()
                            txtProductName.Text = _rc.fnCode("ProductName").ToString()
                            txtProductOption.Text = _rc.fnCode("OptionName").ToString()
                            txtPayCount.Text = _rc.fnCode("PayCount").ToString()
                            ' This path shows SellDate from the selected data as the start of the
                            ' range, while the single-row path uses StartDate.
                            txtLimitDate.Text = RcUserLib.fnFormatDate(_rc.fnCode("SellDate")) & " ~ " & RcUserLib.fnFormatDate(_rc.fnCode("LimitDate"))

                            _rc = Nothing

                            Call sbProductReturn(_frm.fnGetMemberPaymentKey())
                        Else
                            ' A cancelled selection clears the whole form.
                            Call initForm()
                        End If
                        End Using

                    Catch ex As Exception
                        Call fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
                    End Try

                Case Else
                    ' Zero rows: shows "there are no products on rent."
                    txtMessage.fnSetText = "대여중인 상품이 없습니다."
                    txtMessage.Visible = True
            End Select

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            ' Runs whatever the outcome, so the next scan always starts with an empty buffer.
            strBarCode = ""
            txtBarcode.Text = strBarCode

            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Records a return stamped with the current time and login user, with the SMS flag set. A
    ''' scalar result above 0 counts as success, and only then is the work logged, the message shown
    ''' and the list reloaded.
    ''' </summary>
    Private Sub sbProductReturn(ByVal intMemberPaymentKey As Integer)
        Try

            Cursor = Cursors.WaitCursor

            If CInt(dbconn.fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PAYMENT_RETURN_INSERT", _
                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                        New SqlParameter("@PaymentKey", intMemberPaymentKey), _
                                        New SqlParameter("@ReturnTF", True), _
                                        New SqlParameter("@ReturnDate", Now()), _
                                        New SqlParameter("@ReturnUserName", VARS.VARS_LOGIN_USER_NAME), _
                                        New SqlParameter("@EtcMemo", ""), _
                                        New SqlParameter("@SendSmsTF", True) _
                                        )) > 0 Then
                ' A completed return keeps its result on screen for 30 ticks before the reset.
                intMessage = 30

                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상품 반납", intMemberKey, 0, 0, 0, False)

                txtMessage.fnSetText = "반납이 완료되었습니다."
                txtMessage.Visible = True

                lvMemberRentList.BeginUpdate()
                lvMemberRentList.Items.Clear()
                ' Skipped when no member key is known, which leaves the list empty.
                If intMemberKey > 0 Then
                    dt = dbconn.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHRENT", _
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                        New SqlParameter("@MemberKey", intMemberKey) _
                                                        )

                    Dim intRemainDay As Integer = 0

                    If dt.Rows.Count > 0 Then
                        For Each dr As DataRow In dt.Rows
                            Dim lsi As ListViewItem = lvMemberRentList.Items.Add("", 0)
                            lsi.UseItemStyleForSubItems = False

                            lsi.Tag = New RcCode("", dr)
                            lsi.Text = dr("ProductName").ToString()
                            lsi.SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("StartDate"))))
                            lsi.SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("LimitDate"))))

                            ' Both dates are cut to yyyy-MM-dd and parsed back, so the time of day
                            ' is dropped. If today is the 10th, a limit of the 12th at any hour
                            ' gives 2, and a limit of today gives 0.
                            intRemainDay = DateDiff(DateInterval.Day, CDate(Now().ToString("yyyy-MM-dd")), CDate(CDate(dr("LimitDate")).ToString("yyyy-MM-dd")))

                            ' Days left above zero show in blue; zero or negative, meaning due
                            ' today or overdue, shows in orange-red.
                            If intRemainDay > 0 Then
                                lsi.SubItems.Add(intRemainDay.ToString()).ForeColor = Color.DodgerBlue
                            Else
                                lsi.SubItems.Add(intRemainDay.ToString()).ForeColor = Color.OrangeRed
                            End If

                            lsi = Nothing
                        Next
                    End If
                End If

            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            ' Runs on every exit, including failures and unsuccessful returns.
            lvMemberRentList.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears the buffer, the member key, the detail fields and the rental list, but not the
    ''' countdown.
    ''' </summary>
    Private Sub initForm()
        Try
            strBarCode = ""
            txtBarcode.Text = strBarCode

            intMemberKey = 0

            txtMemberNo.Text = ""
            txtMemberName.Text = ""
            txtProductName.Text = ""
            txtProductOption.Text = ""
            txtPayCount.Text = ""
            txtLimitDate.Text = ""

            lvMemberRentList.Items.Clear()

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If intMessage > 0 Then
            intMessage -= 1
        End If

        ' intMessage stays at 0 once reached, so the form is cleared again on every later tick
        ' until typing restarts the count.
        If intMessage = 0 Then

            Call initForm()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes the form with a Cancel result.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
