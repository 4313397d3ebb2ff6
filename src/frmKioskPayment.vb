' Customer-facing payment display that mirrors an order being entered elsewhere. Other code calls
' the public fnSet* methods to push in the member, the selected products, the points used and the
' points deposited, and the form redraws its item cards and totals. Layout and background come
' from a per-user stored procedure, read at load and again after the config dialog, with fixed
' defaults when no row comes back. update_product_list is the shared path: it reuses or rebuilds
' ucKioskPayItem cards and recomputes the totals behind every price label. Timer1 counts
' intMessage down; at zero it hides the message panel and, with no member set, applies the
' keypad-hidden setting.
Imports System.ComponentModel
Imports RiverControl

Public Class frmKioskPayment
    Private colTableText As Color = Color.White

    ''' <summary>
    ''' Zero means no member is set. Timer1_Tick only changes the contents panel's visibility while
    ''' this is 0, and fnSetMemberKey shows the non-member name when the key is not above 0.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    Private intMemberPoint As Integer = 0

    ''' <summary>
    ''' Rows of RcCode read through fnCode with the COLUMN_* indexes. fnSetProduct stores the
    ''' caller's list itself, not a copy, so the Clear calls in fnSetMemberKey and fnSetClear act on
    ''' that same list object.
    ''' </summary>
    Private arProduct As New ArrayList

    '키오스크 초기화
    Private intPaymentTableSize As Integer = 80 '사이즈
    ''' <summary>
    ''' sbListSizeInit reads 1 as left, 2 as centre and 3 as right; any other value leaves the
    ''' panel's X position unchanged.
    ''' </summary>
    Private intPaymentTableAlign As Integer = 2 '정렬
    ''' <summary>
    ''' When True, Timer1_Tick hides the contents panel while no member is set.
    ''' </summary>
    Private blnKeypadHiddenTF As Boolean = False
    Private blnShowMemberNameTF As Boolean = False
    Private blnShowPointTF As Boolean = False

    ''' <summary>
    ''' Totals rebuilt by update_product_list. intPriceSum is already net of sale and unpaid
    ''' amounts; intPointUse is subtracted only for the pay label.
    ''' </summary>
    Private intProductCount As Integer = 0
    Private intPriceSum As Integer = 0
    Private intPriceSale As Integer = 0
    Private intPriceUncollect As Integer = 0
    Private intPointUse As Integer = 0
    ''' <summary>
    ''' Countdown in timer ticks. Starting at 5 means the first idle visibility check runs five
    ''' ticks after load.
    ''' </summary>
    Private intMessage As Integer = 5
    ''' <summary>
    ''' One player is reused, so sbPlayMessage stops any clip that is still playing before it loads
    ''' the next file.
    ''' </summary>
    Private player As WMPLib.WindowsMediaPlayer = New WMPLib.WindowsMediaPlayerClass

    ''' <summary>
    ''' Win32 values: posting WM_NCLBUTTONDOWN with HTCAPTION makes the system treat a press on the
    ''' header panel as a press on the title bar, which starts a window drag.
    ''' </summary>
    Const HTCAPTION As Integer = 2
    Const WM_NCLBUTTONDOWN As Integer = &HA1

    ''' <summary>
    ''' Indexes into each RcCode. COLUMN_RCCODE holds the product DataRow, or Nothing for an item
    ''' without one.
    ''' </summary>
    Private Const COLUMN_RCCODE As Integer = 0
    Private Const COLUMN_NAME As Integer = 1
    Private Const COLUMN_OPTION As Integer = 2
    Private Const COLUMN_COUNT As Integer = 3
    Private Const COLUMN_PRICE As Integer = 4
    Private Const COLUMN_SALE As Integer = 5
    Private Const COLUMN_UNCOLLECT As Integer = 6
    Private Const COLUMN_POINT As Integer = 7
    Private Const COLUMN_OPTION_COUNT As Integer = 8

    ''' <summary>
    ''' Order matters: update_config reads the layout values and calls sbListSizeInit, and the timer
    ''' starts only after the form is configured.
    ''' </summary>
    Private Sub frmKiosk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.pnlKiosk.Dock = DockStyle.Fill

        update_init()
        update_config()
        Timer1.Start()
    End Sub

    Private Sub frmKioskReserve_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        sbListSizeInit()
    End Sub

    ''' <summary>
    ''' The width is intPaymentTableSize percent of the form width; "/" gives a Double, which is
    ''' rounded when stored in the Integer. For example, a 1200-wide form at 80 gives 960, a
    ''' 900-wide form gives 720, which is raised to 788, and a 780-wide form gets 788, which is then
    ''' cut to 764.
    ''' </summary>
    Private Sub sbListSizeInit()
        Try
            Dim intPaymentTableWidth As Integer = Me.Size.Width * intPaymentTableSize / 100

            If intPaymentTableWidth < 788 Then
                intPaymentTableWidth = 788
            End If

            ' On a form narrower than the minimum, this keeps an 8-pixel margin on each side.
            If intPaymentTableWidth >= Me.Size.Width Then
                intPaymentTableWidth = Me.Size.Width - 16
            End If

            Me.pnlKioskContents.Size = New Size(intPaymentTableWidth, Me.pnlKioskContents.Size.Height)
            ' The sum panel scales from a 512 base, so a size of 80 gives 409.6, rounded to 410.
            Me.pnlCalcSum.Size = New Size(512 * intPaymentTableSize / 100, Me.pnlCalcSum.Size.Height)

            Select Case intPaymentTableAlign
                Case 1
                    Me.pnlKioskContents.Location = New Point(8, Me.pnlKioskContents.Location.Y)
                Case 2
                    ' Centred example: a form 1200 wide with a 960 table gives X = 120.
                    Me.pnlKioskContents.Location = New Point((Me.Size.Width - intPaymentTableWidth) / 2, Me.pnlKioskContents.Location.Y)
                Case 3
                    ' Right alignment measures from pnlKiosk's width, not the form's width, and
                    ' leaves an 8-pixel gap.
                    Me.pnlKioskContents.Location = New Point(Me.pnlKiosk.Width - Me.pnlKioskContents.Width - 8, Me.pnlKioskContents.Location.Y)
            End Select
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmKiosk_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Alt+Enter maximises from the normal state, and Escape returns a maximised window to normal.
    ''' </summary>
    Private Sub frmKiosk_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Alt = True AndAlso e.KeyCode = Keys.Enter AndAlso Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        End If
        If e.KeyCode = Keys.Escape AndAlso Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub frmLogin_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlHeadMove.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mouse capture is released first so the system can run the drag started by the posted
            ' caption message.
            Call ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
            Dim intLocX As Integer = Me.Location.X
            Dim intLocY As Integer = Me.Location.Y
            Dim X_Relocation As Integer = Me.Location.X
            Dim Y_Relocation As Integer = Me.Location.Y
            If intLocX <> X_Relocation Or intLocY <> Y_Relocation Then
                Me.Location = New System.Drawing.Point(X_Relocation, Y_Relocation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the window behaviour from the user settings. The company title set here is overwritten
    ''' by KioskTitle when update_config finds a row.
    ''' </summary>
    Private Sub update_init()
        Me.TopMost = My.Settings.CONFIG_KIOSK_TOPMOST_PAYMENT
        Me.ShowInTaskbar = My.Settings.CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT
        Me.txtCompanyTitle.Text = VARS.VARS_LOGIN_COMPANY_TITLE
    End Sub

    Private Sub update_config()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the kiosk display settings for the logged-in user key.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KIOSK_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' The contents panel moves and resizes by 48 pixels only when the notice
                    ' panel's visibility is about to change, so repeated calls don't add up. For
                    ' example, a panel at Y 100 with height 600 moves to Y 148 with height 552
                    ' when a notice first appears.
                    If pnlOneLineNotice.Visible Then
                        If dr("OneLineNotice").ToString.Length = 0 Then
                            Me.pnlKioskContents.Location = New Point(Me.pnlKioskContents.Location.X, Me.pnlKioskContents.Location.Y - 48)
                            Me.pnlKioskContents.Size = New Size(Me.pnlKioskContents.Width, Me.pnlKioskContents.Height + 48)
                        End If
                    Else
                        If dr("OneLineNotice").ToString.Length > 0 Then
                            Me.pnlKioskContents.Location = New Point(Me.pnlKioskContents.Location.X, Me.pnlKioskContents.Location.Y + 48)
                            Me.pnlKioskContents.Size = New Size(Me.pnlKioskContents.Width, Me.pnlKioskContents.Height - 48)
                        End If
                    End If

                    txtCompanyTitle.Text = dr("KioskTitle").ToString
                    txtFooterTitle.Text = dr("FooterTitle").ToString

                    If dr("OneLineNotice").ToString.Length > 0 Then
                        txtOneLineNotice.Text = dr("OneLineNotice").ToString
                        pnlOneLineNotice.Visible = True
                    Else
                        pnlOneLineNotice.Visible = False
                    End If

                    ' These layout and visibility values are used later by sbListSizeInit,
                    ' fnSetMemberKey and Timer1_Tick.
                    intPaymentTableSize = dr("PaymentTableSize")
                    intPaymentTableAlign = dr("PaymentTableAlign")
                    blnKeypadHiddenTF = dr("KeypadHiddenTF")
                    blnShowMemberNameTF = dr("ShowMemberNameTF")
                    blnShowPointTF = dr("ShowPointTF")

                    ' Type 0 uses the user's image file and falls back to the built-in default if
                    ' the file is missing. Types 1 to 7 pick built-in images, and 10 gives plain
                    ' white. Any other value leaves the background as it was.
                    Select Case CInt(dr("KioskBackType"))
                        Case 0
                            If IO.File.Exists(dr("KioskBackUserFile").ToString) Then
                                ' The replaced image is disposed after the swap, which frees its
                                ' memory and the file handle that Image.FromFile holds.
                                Dim imgOld As Image = Me.pnlKiosk.BackgroundImage
                                Me.pnlKiosk.BackgroundImage = Image.FromFile(dr("KioskBackUserFile").ToString)
                                If imgOld IsNot Nothing Then imgOld.Dispose()
                            Else
                                Me.pnlKiosk.BackgroundImage = My.Resources.k_default
                            End If
                        Case -1
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_default
                        Case 1
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_1
                        Case 2
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_2
                        Case 3
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_3
                        Case 4
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_4
                        Case 5
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_5
                        Case 6
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_6
                        Case 7
                            Me.pnlKiosk.BackgroundImage = My.Resources.k_back_7
                        Case 10
                            Me.pnlKiosk.BackgroundImage = Nothing
                            Me.pnlKiosk.BackColor = Color.White
                    End Select
                Next
            Else
                txtCompanyTitle.Text = VARS.VARS_LOGIN_COMPANY_TITLE
                txtFooterTitle.Text = "감사합니다."
                intPaymentTableSize = 70
                intPaymentTableAlign = 2
                blnKeypadHiddenTF = False
                blnShowMemberNameTF = True
                blnShowPointTF = True
                pnlOneLineNotice.Visible = False
                Me.pnlKiosk.BackgroundImage = Nothing
                Me.pnlKiosk.BackColor = Color.White
            End If

            ' The member panel is hidden only when both the name and the point display are off.
            If Not blnShowMemberNameTF And Not blnShowPointTF Then
                pnlMemberInfo.Visible = False
            Else
                pnlMemberInfo.Visible = True
            End If

            ' Size and alignment may have changed, so the layout is applied again.
            sbListSizeInit()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Starts a fresh view for a member, or for a non-member when the key is not above 0. It clears
    ''' the product cards and the point labels, recomputes the totals and forces the contents panel
    ''' visible.
    ''' </summary>
    Public Sub fnSetMemberKey(MemberKey As Integer, MemberName As String, MemberMobile As String, MemberPoint As Integer)
        intMemberKey = MemberKey
        strMemberName = If(MemberKey > 0, MemberName, VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER)
        strMemberMobile = MemberMobile
        intMemberPoint = MemberPoint

        ' With the name display on, the member name is shown. With only points on, the label shows
        ' a points caption instead. With neither, the panel is hidden.
        If blnShowMemberNameTF Then
            txtMemberName.Text = String.Format("{0}님", strMemberName)
            pnlMemberInfo.Visible = True
        ElseIf blnShowPointTF = True Then
            txtMemberName.Text = "보유 포인트"
            pnlMemberInfo.Visible = True
        Else
            pnlMemberInfo.Visible = False
        End If

        If blnShowPointTF Then
            txtMemberPoint.Text = String.Format("{0}", RcUserLib.fnFormatComma(intMemberPoint))
            txtPointUnit.Visible = True
        Else
            txtMemberPoint.Text = ""
            txtPointUnit.Visible = False
        End If

        arProduct.Clear()
        Me.pnlProducts.Controls.Clear()
        intPointUse = 0
        txtUsePoint.Text = "0"
        txtUnCollectPrice.Text = "0"
        txtPointDeposit.Text = "0"
        txtPayPrice.Text = "0"

        update_product_list()
        pnlKioskContents.Visible = True
    End Sub

    ''' <summary>
    ''' Returns to the idle state. The contents panel's visibility isn't set here; because the
    ''' member key is now 0, Timer1_Tick applies the keypad-hidden setting once intMessage reaches
    ''' 0.
    ''' </summary>
    Public Sub fnSetClear()
        intMemberKey = 0
        strMemberName = ""
        strMemberMobile = ""
        intMemberPoint = 0

        intPriceUncollect = 0
        intPointUse = 0

        txtMemberName.Text = "안녕하세요!"
        txtMemberPoint.Text = ""
        txtPointUnit.Visible = False

        arProduct.Clear()
        Me.pnlProducts.Controls.Clear()
        pnlSale.Visible = False
        pnlPointUse.Visible = False
        pnlPay.Visible = False
        pnlUncollect.Visible = False
        pnlPointDeposit.Visible = False

        txtUsePoint.Text = "0"
        txtUnCollectPrice.Text = "0"
        txtPointDeposit.Text = "0"
        txtPayPrice.Text = "0"

        ' With an empty list this leaves every total at 0, and update_product_list shows the pay
        ' row again with 0.
        update_product_list()
    End Sub

    ''' <summary>
    ''' Shows the message panel for five ticks.
    ''' </summary>
    Public Sub fnSetPay()
        sbShowMessage()
    End Sub

    Public Sub fnSetProduct(arSelected As ArrayList)
        arProduct = arSelected
        update_product_list()
    End Sub

    ''' <summary>
    ''' Recomputes only the totals (blnOnlyPricingTF = True), so the existing cards are left
    ''' untouched; the pay label becomes the net sum minus these points.
    ''' </summary>
    Public Sub fnSetPointUse(PointUse As Integer)
        intPointUse = PointUse

        If intPointUse > 0 Then
            txtUsePoint.Text = RcUserLib.fnFormatComma(intPointUse)
            pnlPointUse.Visible = True
        Else
            pnlPointUse.Visible = False
        End If

        update_product_list(True)
    End Sub

    ''' <summary>
    ''' Only the deposit label changes; this amount plays no part in any total.
    ''' </summary>
    Public Sub fnSetPointDeposit(PointDeposit As Integer)
        If PointDeposit > 0 Then
            txtPointDeposit.Text = RcUserLib.fnFormatComma(PointDeposit)
            pnlPointDeposit.Visible = True
        Else
            pnlPointDeposit.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Walks arProduct once, summing net price, sale and unpaid amounts. Unless blnOnlyPricingTF is
    ''' set, it also matches each row to an existing card by product key and option name, updates or
    ''' creates it, and then removes any card left unmatched.
    ''' </summary>
    Private Sub update_product_list(Optional blnOnlyPricingTF As Boolean = False)
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intProductKey As Integer
            Dim intProductType As Integer
            Dim strOptionName As String
            Dim blnNewTF As Boolean
            Dim intPrice As Integer
            Dim rsc As RcCode
            Dim arKeep As New ArrayList

            intPriceSum = 0
            intPriceSale = 0
            intPriceUncollect = 0
            intProductKey = 0
            intProductType = 0
            strOptionName = ""
            blnNewTF = False
            intPrice = 0

            For Each rsc In arProduct
                ' A row without a DataRow gets key 0 and type 5, so such rows are matched to cards
                ' by option name alone.
                If rsc.fnCode(COLUMN_RCCODE) Is Nothing Then
                    intProductKey = 0
                    intProductType = 5
                    strOptionName = rsc.fnCode(COLUMN_OPTION).ToString
                Else
                    Dim dr As DataRow = rsc.fnCode(COLUMN_RCCODE)
                    intProductKey = dr("ProductKey")
                    intProductType = dr("ProductType")
                    strOptionName = rsc.fnCode(COLUMN_OPTION).ToString
                End If

                If Not blnOnlyPricingTF Then
                    blnNewTF = True

                    ' A matched card takes the row's new count and prices and is marked as kept,
                    ' so the cleanup below doesn't remove it.
                    For Each Item As ucKioskPayItem In Me.pnlProducts.Controls
                        If Item.fnGetProductKey = intProductKey And Item.fnGetOptionName = strOptionName Then
                            Item.fnSetProduct(rsc.fnCode(COLUMN_COUNT), rsc.fnCode(COLUMN_PRICE), rsc.fnCode(COLUMN_SALE), rsc.fnCode(COLUMN_UNCOLLECT))
                            blnNewTF = False
                            arKeep.Add(Item)
                        End If
                    Next

                    If blnNewTF Then
                        Dim itemKioskPayItem As New ucKioskPayItem(intProductKey, rsc.fnCode(COLUMN_NAME).ToString, rsc.fnCode(COLUMN_OPTION).ToString, rsc.fnCode(COLUMN_COUNT), rsc.fnCode(COLUMN_PRICE), rsc.fnCode(COLUMN_SALE), rsc.fnCode(COLUMN_UNCOLLECT))
                        With itemKioskPayItem
                            .Size = New Size(520, 88)
                            .Dock = DockStyle.Top

                            ' Card colour follows the product type; other types keep the card's
                            ' default colour.
                            Select Case intProductType
                                Case 0
                                    .fnSetBackColor(Color.MediumSeaGreen)
                                Case 1
                                    .fnSetBackColor(Color.DodgerBlue)
                                Case 2
                                    .fnSetBackColor(Color.OrangeRed)
                                Case 3
                                    .fnSetBackColor(Color.MediumOrchid)
                                Case 4
                                    .fnSetBackColor(Color.DarkOrange)
                                Case 5
                                    .fnSetBackColor(Color.Silver)
                            End Select
                        End With

                        Me.pnlProducts.Controls.Add(itemKioskPayItem)
                        arKeep.Add(itemKioskPayItem)
                    End If
                End If

                intProductCount += 1

                ' Net line price. Price 5000 with count 2, sale 1000 and unpaid 500 gives 10000 −
                ' 1000 − 500 = 8500.
                intPrice = rsc.fnCode(COLUMN_PRICE) * rsc.fnCode(COLUMN_COUNT) - rsc.fnCode(COLUMN_SALE) - rsc.fnCode(COLUMN_UNCOLLECT)

                intPriceSum += intPrice
                intPriceSale += rsc.fnCode(COLUMN_SALE)
                intPriceUncollect += rsc.fnCode(COLUMN_UNCOLLECT)
            Next

            If Not blnOnlyPricingTF Then
                ' The loop runs backwards so that removing a control doesn't shift the indexes
                ' still to be visited; removed cards are disposed to free their resources.
                For i As Integer = Me.pnlProducts.Controls.Count - 1 To 0 Step -1
                    Dim ctlItem As Control = Me.pnlProducts.Controls(i)
                    If Not arKeep.Contains(ctlItem) Then
                        Me.pnlProducts.Controls.Remove(ctlItem)
                        ctlItem.Dispose()
                    End If
                Next
            End If

            ' Adding sale and unpaid back gives the gross order price: with the example above,
            ' 8500 + 500 + 1000 = 10000.
            txtOrderPrice.Text = RcUserLib.fnFormatComma(intPriceSum + intPriceUncollect + intPriceSale)
            ' The amount to pay is the net sum less the points used: 8500 with 1000 points gives
            ' 7500.
            txtPayPrice.Text = RcUserLib.fnFormatComma(intPriceSum - intPointUse)

            pnlPay.Visible = True

            ' The sale and unpaid rows are shown only while their totals are above zero.
            If intPriceSale > 0 Then
                txtSalePrice.Text = RcUserLib.fnFormatComma(intPriceSale)
                pnlSale.Visible = True
            Else
                pnlSale.Visible = False
            End If

            If intPriceUncollect > 0 Then
                txtUnCollectPrice.Text = RcUserLib.fnFormatComma(intPriceUncollect)
                pnlUncollect.Visible = True
            Else
                pnlUncollect.Visible = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub mnuWinNormal_Click(sender As Object, e As EventArgs) Handles mnuWinNormal.Click
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub mnuWinMax_Click(sender As Object, e As EventArgs) Handles mnuWinMax.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The settings dialog inherits TopMost so it isn't hidden behind this window. Settings are
    ''' reloaded only when the dialog returns OK.
    ''' </summary>
    Private Sub mnuKioskConfig_Click(sender As Object, e As EventArgs) Handles mnuKioskConfig.Click
        Try
            Dim dlg As New frmConfigSystem("D")
            If Me.TopMost Then
                dlg.TopMost = True
            End If

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_init()
                update_config()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuWinClose_Click(sender As Object, e As EventArgs) Handles mnuWinClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Tapping the message closes it at once instead of waiting for the countdown.
    ''' </summary>
    Private Sub txtMessage_Click(sender As Object, e As EventArgs) Handles txtMessage.Click
        sbHideMessage()
    End Sub

    ''' <summary>
    ''' Plays a sound file at full volume; a missing file, or no player, skips playback without an
    ''' error.
    ''' </summary>
    Private Sub sbPlayMessage(strFile As String)
        Try
            If IO.File.Exists(strFile) AndAlso (Not IsNothing(player)) Then
                If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                    player.controls.stop()
                End If
                player.URL = strFile
                player.settings.volume = 100
                player.controls.play()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resetting the counter to 5 lets the timer hide the panel on its own, and BringToFront keeps
    ''' it above the cards.
    ''' </summary>
    Private Sub sbShowMessage()
        intMessage = 5
        pnlMessage.BringToFront()
        pnlMessage.Visible = True
    End Sub

    ''' <summary>
    ''' Setting the counter to 0 makes the next tick apply the idle visibility check right away.
    ''' </summary>
    Private Sub sbHideMessage()
        intMessage = 0
        pnlMessage.Visible = False
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try

            ' The counter stops at 0, so from then on every tick checks the idle visibility again
            ' until sbShowMessage restarts it.
            If intMessage > 0 Then intMessage -= 1
            If intMessage = 0 Then
                If pnlMessage.Visible Then pnlMessage.Visible = False

                ' With a member set, the contents panel keeps the visibility fnSetMemberKey gave
                ' it.
                If intMemberKey = 0 Then
                    If blnKeypadHiddenTF Then
                        pnlKioskContents.Visible = False
                    Else
                        pnlKioskContents.Visible = True
                    End If
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' True only when the form's default instance reference is set, its window handle exists and it
    ''' is visible.
    ''' </summary>
    Shared Function fnValidKiosk() As Boolean
        Dim rtn As Boolean = False
        If Not frmKioskPayment Is Nothing AndAlso frmKioskPayment.IsHandleCreated AndAlso frmKioskPayment.Visible Then
            rtn = True
        End If
        Return rtn
    End Function

End Class
