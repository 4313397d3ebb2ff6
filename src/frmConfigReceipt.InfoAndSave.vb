' Loads and saves the logged-in user's receipt and print settings through stored procedures keyed
' by VARS_LOGIN_USER_KEY, and fills two list views with form rows. update_info reads four settings
' groups (the eReceipt, Ks, printed-receipt-with-coupon and TranReceipt settings) into the
' controls, and falls back to fixed defaults when a group returns no rows. update_form and
' update_label call the same CS_FORM_SELECT procedure with a different FormDiv, rebuild their list
' views and reselect the row whose FormKey equals intKey. btnOk_Click checks the coupon inputs,
' stores the sign path in application settings and then writes the same four groups back in turn.
' All the methods reuse the shared dt field and report exceptions through fnErrorReport instead of
' rethrowing them.
Imports System.Data.SqlClient

Partial Public Class frmConfigReceipt
    Inherits frm00ShowDialog
#Region "자료조회"
    ''' <summary>
    ''' Fills every settings control from the database. The four queries share one Try, so an
    ''' exception in an earlier group means the later groups are not loaded. Each group loops over
    ''' all returned rows, so if a procedure returns several rows, the last row's values stay in the
    ''' controls.
    ''' </summary>
    Private Sub update_info()
        Try
            '----- <커서변경> -----
            Me.Cursor = Cursors.WaitCursor
            '----- </커서변경> -----

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ERECEIPT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' Flag columns are assigned straight to Checked through implicit conversion, so each
            ' one must hold a value convertible to Boolean. A failed conversion jumps to the Catch
            ' and skips every group after it.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    txteReceiptTitle.Text = r("eReceiptTitle").ToString
                    txteReceiptGreeting.Text = r("eReceiptGreeting").ToString
                    txteReceiptMent.Text = r("eReceiptMent").ToString
                    chkeReceiptCompanyInfoTF.Checked = r("eReceiptCompanyInfoTF")
                    chkeReceiptDetailListTF.Checked = r("eReceiptDetailListTF")
                    chkeReceiptViewTaxTF.Checked = r("eReceiptViewTaxTF")
                    chkeReceiptViewMemberTF.Checked = r("eReceiptViewMemberTF")
                    chkeReceiptViewPayServiceTF.Checked = r("eReceiptViewPayServiceTF")
                    chkeReceiptViewPointTF.Checked = r("eReceiptViewPointTF")
                    chkeReceiptViewBarCodeTF.Checked = r("eReceiptViewBarCodeTF")
                    ' Only a stored value of 1 checks the radio, and any other value clears it.
                    ' btnOk_Click writes back 1 when checked and 2 otherwise, so a saved value of
                    ' 2 reloads as unchecked.
                    If CInt(r("eReceiptBarCodeType")) = 1 Then
                        rseReceiptBarCodeType.Checked = True
                    Else
                        rseReceiptBarCodeType.Checked = False
                    End If
                Next
            Else
                ' These defaults are applied only when the user has no eReceipt row.
                ' chkeReceiptDetailListTF is not set here, so it keeps whatever state it already
                ' had.
                txteReceiptTitle.Text = "전자영수증"
                txteReceiptGreeting.Text = ""
                txteReceiptMent.Text = "* 감사합니다 *"
                chkeReceiptCompanyInfoTF.Checked = True
                chkeReceiptViewTaxTF.Checked = True
                chkeReceiptViewMemberTF.Checked = True
                chkeReceiptViewPayServiceTF.Checked = True
                chkeReceiptViewPointTF.Checked = True
                chkeReceiptViewBarCodeTF.Checked = True
            End If


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KSCAT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The sign type is loaded with fnSetKey. btnOk_Click saves it back from
                    ' fnGetSelectedCode.
                    cboKsSignType.fnSetKey("") = r("KsSignType")

                    txtKsPrintRefundMent.Text = r("KsPrintRefundMent").ToString
                    txtKsPrintReceiptMent.Text = r("KsPrintReceiptMent").ToString
                    chkKsPrintComTF.Checked = r("KsPrintComTF")
                    chkKsPrintMemberTF.Checked = r("KsPrintMemberTF")
                    chkKsPrintPayServiceTF.Checked = r("KsPrintPayServiceTF")
                    chkKsPrintPointTF.Checked = r("KsPrintPointTF")
                    chkKsPrintBarCodeTF.Checked = r("KsPrintBarCodeTF")
                    rsKsPrintBarCodeType.Checked = (CInt(r("KsPrintBarCodeType")) = 1)

                    ' The sign path comes from local application settings, not from the row, and
                    ' it is filled only when a Ks row exists. btnOk_Click saves it back to those
                    ' settings before any database write.
                    txtKsNetSignPath.Text = My.Settings.CONFIG_KSNET_SIGN_PATH
                Next
            Else
                ' The no-row defaults for this group set only the two message texts. The Ks flags
                ' and the sign type keep their current control values.
                txtKsPrintRefundMent.Text = "구입일로부터 7일 이내에 본 영수증을 지참하셔야 교환 및 환불이 가능합니다."
                txtKsPrintReceiptMent.Text = "* 감사합니다 *"
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' An empty stored printer name leaves the combo's current selection unchanged.
                    ' The save path writes cboPrintReceiptPrinter.Text, not a key.
                    If r("ReceiptPrinter").ToString.Length > 0 Then
                        cboPrintReceiptPrinter.fnSetKey("") = r("ReceiptPrinter").ToString
                    End If

                    txtPrintReceiptTitle.Text = r("ReceiptTitle").ToString
                    txtPrintReceiptMent.Text = r("ReceiptMent").ToString
                    chkReceiptDetailListTF.Checked = r("ReceiptDetailListTF")
                    chkReceiptViewTaxTF.Checked = r("ReceiptViewTaxTF")
                    chkReceiptViewMemberTF.Checked = r("ReceiptViewMemberTF")
                    chkReceiptViewPayServiceTF.Checked = r("ReceiptViewPayServiceTF")
                    chkReceiptViewPointTF.Checked = r("ReceiptViewPointTF")
                    chkReceiptAutoCouponTF.Checked = r("ReceiptAutoCouponTF")
                    cboReceiptCouponCase.fnSetKey("") = CInt(r("ReceiptCouponCase"))
                    txtReceiptCouponCaseValue.SetMoneyValue = CInt(r("ReceiptCouponCaseValue"))

                    ' The discount mode is inferred from which stored value is positive, and the
                    ' rate is checked first. For example, rate 10 with price 0 selects rate mode
                    ' and loads the rate and cap. Rate 0 with price 3000 selects amount mode. If
                    ' both are 0, the radio and the discount fields are left as they were.
                    If r("CouponSaleRate") > 0 Then
                        rdoSaleType.Checked = True
                        txtSaleRate.SetMoneyValue = r("CouponSaleRate")
                        txtMaxSalePrice.SetMoneyValue = r("CouponMaxSalePrice")
                    ElseIf r("CouponSalePrice") > 0 Then
                        rdoSaleType.Checked = False
                        txtSalePrice.SetMoneyValue = r("CouponSalePrice")
                    End If

                    ' The minimum payment and the coupon validity key are loaded whatever the
                    ' discount mode is.
                    txtMinPayPrice.SetMoneyValue = r("CouponMinPayPrice")
                    cboCouponLimitDate.fnSetKey("") = CInt(r("CouponLimitDate"))
                Next
            Else
                ' These are the defaults when the user has no print row. The coupon controls and
                ' chkReceiptDetailListTF are left untouched.
                txtPrintReceiptTitle.Text = "영수증"
                txtPrintReceiptMent.Text = "*감사합니다*"
                chkReceiptViewTaxTF.Checked = True
                chkReceiptViewMemberTF.Checked = True
                chkReceiptViewPayServiceTF.Checked = False
                chkReceiptViewPointTF.Checked = True
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_TRANRECEIPT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The preset has no control of its own. It is kept in intTranReceiptPreset and
                    ' passed back unchanged to CS_USER_PRINT_TRANRECEIPT_UPDATE on save.
                    intTranReceiptPreset = r("TranReceiptPreset")
                    txtPrintTitle.Text = r("TranReceiptTitle").ToString
                    chkSplitPrintTF.Checked = r("SplitPrintTF")
                    chkPrintItemAddrTF.Checked = r("PrintItemAddrTF")
                    chkPrintItemPayDateTF.Checked = r("PrintItemPayDateTF")
                    chkPrintItemValidDateTF.Checked = r("PrintItemValidDateTF")
                    chkPrintItemSellerBankTF.Checked = r("PrintItemSellerBankTF")
                    chkContainVatTF.Checked = r("ContainVatTF")
                    txtBuyerValidDate.Text = r("DefaultBuyerValidDate").ToString
                    txtBuyerPayMessage.Text = r("DefaultBuyerPayMessage").ToString
                    txtEtcMemo.Text = r("DefaultEtcMemo").ToString
                    txtTranWatermarkImage.Text = r("WatermarkImage")
                    ' A non-empty watermark value switches the button caption to the delete label.
                    ' Nothing in this method switches it back when the value is empty.
                    If txtTranWatermarkImage.Text.Length > 0 Then btnOpenTranWatermarkImage.Text = "이미지삭제"
                Next
            Else
                ' When there is no TranReceipt row, only the VAT flag is forced off. The other
                ' TranReceipt controls keep their designer values.
                chkContainVatTF.Checked = False
            End If

        Catch ex As Exception
            '----- <에러로그> -----
            fnErrorReport(Me.Text, ex)
            '----- </에러로그> -----
        Finally
            '----- <커서변경> -----
            Me.Cursor = Cursors.Default
            '----- </커서변경> -----
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvForm from the form rows with FormDiv 1. Each item shows the name, the
    ''' orientation, a coloured form-type label and a coloured use mark.
    ''' </summary>
    Private Sub update_form()
        Try
            '----- <커서변경> -----
            Me.Cursor = Cursors.WaitCursor
            '----- </커서변경> -----

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@FormDiv", 1))

            ' BeginUpdate suspends redrawing while items are added. The matching EndUpdate is in
            ' Finally, so drawing resumes even if a row throws.
            lvForm.BeginUpdate()
            ' The list is cleared and rebuilt from scratch on every call, so selection is restored
            ' only through the intKey comparison below.
            lvForm.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    With lvForm.Items.Add("", 0)
                        ' This must be False for the ForeColor set on individual sub-items to
                        ' show. Otherwise the item's own style overrides them.
                        .UseItemStyleForSubItems = False
                        ' The whole DataRow is wrapped into the item's Tag, so other handlers can
                        ' read the row's columns from the selected item.
                        .Tag = New RiverControl.RcCode("", r)
                        .Text = r("FormName").ToString
                        If r("FormLandscape") Then
                            .SubItems.Add("가로")
                        Else
                            .SubItems.Add("세로")
                        End If

                        ' FormType values 0 to 3 each add one labelled, coloured sub-item. Any
                        ' other value adds none, so the following use mark lands in the type
                        ' column.
                        Select Case CInt(r("FormType"))
                            Case 0
                                .SubItems.Add("없음").ForeColor = Color.Silver
                            Case 1
                                .SubItems.Add("판매 정보").ForeColor = Color.MediumSeaGreen
                            Case 2
                                .SubItems.Add("상담 정보").ForeColor = Color.DodgerBlue
                            Case 3
                                .SubItems.Add("예약 정보").ForeColor = Color.OrangeRed
                        End Select
                        If r("UseTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' The item whose FormKey equals intKey is selected and scrolled into view.
                        ' If no row matches, nothing is selected.
                        If intKey = CInt(r("FormKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            '----- <에러로그> -----
            fnErrorReport(Me.Text, ex)
            '----- </에러로그> -----
        Finally
            '----- <커서변경> -----
            lvForm.EndUpdate()
            Me.Cursor = Cursors.Default
            '----- </커서변경> -----
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvLabel from the form rows with FormDiv 2, following the same pattern as
    ''' update_form. The columns here are width and height instead of orientation and type.
    ''' </summary>
    Private Sub update_label()
        Try
            '----- <커서변경> -----
            Me.Cursor = Cursors.WaitCursor
            '----- </커서변경> -----

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@FormDiv", 2))

            ' As in update_form, redrawing is suspended here and resumed in Finally.
            lvLabel.BeginUpdate()
            lvLabel.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    With lvLabel.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", r)
                        .Text = r("FormName").ToString
                        ' Width and height are shown as their raw text, with no unit or
                        ' formatting.
                        .SubItems.Add(r("FormWidth").ToString)
                        .SubItems.Add(r("FormHeight").ToString)
                        If r("UseTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' Restores the selection for intKey in the same way as update_form.
                        If intKey = CInt(r("FormKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            '----- <에러로그> -----
            fnErrorReport(Me.Text, ex)
            '----- </에러로그> -----
        Finally
            '----- <커서변경> -----
            lvLabel.EndUpdate()
            Me.Cursor = Cursors.Default
            '----- </커서변경> -----
        End Try
    End Sub
#End Region
#Region "자료저장"
    ''' <summary>
    ''' Checks the auto-coupon inputs, then saves all four settings groups. Every failed check shows
    ''' a message, switches to panel "B" through ViewPnlConfig and returns before anything is saved.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The coupon checks run only when the auto coupon is enabled. When it is disabled, the
        ' coupon values are saved as they stand, without any check.
        If chkReceiptAutoCouponTF.Checked Then
            Select Case cboReceiptCouponCase.fnGetSelectedKey
                Case 0
                    ' Case 0 treats the value as a percentage. Because values less than or equal
                    ' to 1 are rejected, the accepted range is above 1 up to 99. For example, 1
                    ' and 100 are rejected, while 2 and 99 pass.
                    If txtReceiptCouponCaseValue.GetMoneyValue <= 1 Or txtReceiptCouponCaseValue.GetMoneyValue > 99 Then
                        ShowMsg("조건을 1에서 99사이의 %(퍼센트)로 입력하여 주세요.",
                          MsgBoxStyle.Exclamation)
                        ViewPnlConfig("B")
                        Exit Sub
                    End If
                Case 1
                    ' Case 1 treats the value as an amount and only rejects zero. Any other case
                    ' key skips this condition check entirely.
                    If txtReceiptCouponCaseValue.GetMoneyValue = 0 Then
                        ShowMsg("쿠폰이 발행될 금액을 입력하여 주세요.",
                          MsgBoxStyle.Exclamation)
                        ViewPnlConfig("B")
                        Exit Sub
                    End If
            End Select
                    ' The discount check runs for every coupon case. The radio decides whether the
                    ' rate or the fixed amount is the active value.
                    If rdoSaleType.Checked Then '// 할인율선택
                        ' The unused amount is zeroed before validation, even when validation then
                        ' fails. This keeps only one of the rate and the price positive, which is
                        ' what update_info's mode detection relies on.
                        txtSalePrice.SetMoneyValue = 0
                        ' The rate must be above 0 and at most 100. For example, 0 is rejected and
                        ' 100 is accepted.
                        If txtSaleRate.GetMoneyValue <= 0 Or txtSaleRate.GetMoneyValue > 100 Then
                            ShowMsg("할인 비율은 0에서 100사이의 %(퍼센트)로 입력하여 주세요.",
                              MsgBoxStyle.Exclamation)
                            ViewPnlConfig("B")
                            Exit Sub
                        ElseIf txtMaxSalePrice.GetMoneyValue = 0 Then
                            ' A cap of 0 is allowed, but only after the user confirms it.
                            ' Answering No returns to the panel without saving.
                            If ShowMsg("최대 할인 금액이 0원이면 할인 한도 제한이 없습니다. 그대로 하시겠습니까?",
                                      MsgBoxStyle.Question + MsgBoxStyle.YesNo) = System.Windows.Forms.DialogResult.No Then
                                ViewPnlConfig("B")
                                Exit Sub
                            End If
                        End If
                    Else '// 할인금액선택
                        ' Amount mode zeroes both the rate and the cap, so a reload with rate 0
                        ' and a positive price selects amount mode again.
                        txtSaleRate.SetMoneyValue = 0
                        txtMaxSalePrice.SetMoneyValue = 0
                        ' The amount is checked as raw text, either empty or exactly "0", rather
                        ' than through GetMoneyValue.
                        If txtSalePrice.Text.Length = 0 Or txtSalePrice.Text = "0" Then
                            ShowMsg("할인 금액을 입력하여 주세요.",
                              MsgBoxStyle.Exclamation)
                            ViewPnlConfig("B")
                            Exit Sub
                        ElseIf txtMaxSalePrice.GetMoneyValue > 0 And txtSalePrice.GetMoneyValue > txtMaxSalePrice.GetMoneyValue Then
                            ShowMsg("할인 금액이 최대 할인 금액보다 클 수 없습니다.",
                              MsgBoxStyle.Exclamation)
                            ViewPnlConfig("B")
                            Exit Sub
                        End If
                    End If
        End If

        Try
            ' The sign path is saved in its own Try, so a settings failure is logged while the
            ' database save below still runs. The path is stored before the database writes, so it
            ' persists even if they fail.
            My.Settings.CONFIG_KSNET_SIGN_PATH = txtKsNetSignPath.Text
            My.Settings.Save()
        Catch ex As Exception
            '----- <에러로그> -----
            fnErrorReport(Me.Text, ex)
            '----- </에러로그> -----
        End Try
        ' The four update procedures run one after another with no surrounding transaction here.
        ' If one throws, the later ones are skipped and the earlier writes are not undone. Both
        ' barcode radios are stored as 1 when checked and 2 otherwise.
        Try
            '----- <커서변경> -----
            Me.Cursor = Cursors.WaitCursor
            '----- </커서변경> -----

            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_ERECEIPT_UPDATE",
                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@eReceiptTitle", txteReceiptTitle.Text),
                                       New SqlParameter("@eReceiptGreeting", txteReceiptGreeting.Text),
                                       New SqlParameter("@eReceiptMent", txteReceiptMent.Text),
                                       New SqlParameter("@eReceiptCompanyInfoTF", chkeReceiptCompanyInfoTF.Checked),
                                       New SqlParameter("@eReceiptDetailListTF", chkeReceiptDetailListTF.Checked),
                                       New SqlParameter("@eReceiptViewTaxTF", chkeReceiptViewTaxTF.Checked),
                                       New SqlParameter("@eReceiptViewMemberTF", chkeReceiptViewMemberTF.Checked),
                                       New SqlParameter("@eReceiptViewPayServiceTF", chkeReceiptViewPayServiceTF.Checked),
                                       New SqlParameter("@eReceiptViewPointTF", chkeReceiptViewPointTF.Checked),
                                       New SqlParameter("@eReceiptViewBarCodeTF", chkeReceiptViewBarCodeTF.Checked),
                                       New SqlParameter("@eReceiptBarCodeType", IIf(rseReceiptBarCodeType.Checked = True, 1, 2)))

            '출력 설정
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRINT_UPDATE",
                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@ReceiptPrinter", cboPrintReceiptPrinter.Text),
                                       New SqlParameter("@ReceiptTitle", txtPrintReceiptTitle.Text),
                                       New SqlParameter("@ReceiptMent", txtPrintReceiptMent.Text),
                                       New SqlParameter("@ReceiptDetailListTF", chkReceiptDetailListTF.Checked),
                                       New SqlParameter("@ReceiptViewTaxTF", chkReceiptViewTaxTF.Checked),
                                       New SqlParameter("@ReceiptViewMemberTF", chkReceiptViewMemberTF.Checked),
                                       New SqlParameter("@ReceiptViewPayServiceTF", chkReceiptViewPayServiceTF.Checked),
                                       New SqlParameter("@ReceiptViewPointTF", chkReceiptViewPointTF.Checked),
                                       New SqlParameter("@ReceiptAutoCouponTF", chkReceiptAutoCouponTF.Checked),
                                       New SqlParameter("@ReceiptCouponCase", cboReceiptCouponCase.fnGetSelectedKey),
                                       New SqlParameter("@ReceiptCouponCaseValue", txtReceiptCouponCaseValue.GetMoneyValue),
                                       New SqlParameter("@CouponSaleRate", txtSaleRate.GetMoneyValue),
                                       New SqlParameter("@CouponSalePrice", txtSalePrice.GetMoneyValue),
                                       New SqlParameter("@CouponLimitDate", cboCouponLimitDate.fnGetSelectedKey),
                                       New SqlParameter("@CouponMinPayPrice", txtMinPayPrice.GetMoneyValue),
                                       New SqlParameter("@CouponMaxSalePrice", txtMaxSalePrice.GetMoneyValue))

            ' intTranReceiptPreset is written back exactly as update_info loaded it, unless other
            ' code has changed the field since.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRINT_TRANRECEIPT_UPDATE",
                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@TranReceiptPreset", intTranReceiptPreset),
                                       New SqlParameter("@TranReceiptTitle", txtPrintTitle.Text),
                                       New SqlParameter("@SplitPrintTF", chkSplitPrintTF.Checked),
                                       New SqlParameter("@PrintItemAddrTF", chkPrintItemAddrTF.Checked),
                                       New SqlParameter("@PrintItemPayDateTF", chkPrintItemPayDateTF.Checked),
                                       New SqlParameter("@PrintItemValidDateTF", chkPrintItemValidDateTF.Checked),
                                       New SqlParameter("@PrintItemSellerBankTF", chkPrintItemSellerBankTF.Checked),
                                       New SqlParameter("@ContainVatTF", chkContainVatTF.Checked),
                                       New SqlParameter("@DefaultBuyerValidDate", txtBuyerValidDate.Text),
                                       New SqlParameter("@DefaultBuyerPayMessage", txtBuyerPayMessage.Text),
                                       New SqlParameter("@DefaultEtcMemo", txtEtcMemo.Text),
                                       New SqlParameter("@WatermarkImage", txtTranWatermarkImage.Text))

            ' The sign type is written from fnGetSelectedCode. The Ks barcode type uses the same
            ' 1/2 encoding as the eReceipt barcode type.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KSCAT_UPDATE",
                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@KsPrintRefundMent", txtKsPrintRefundMent.Text),
                                       New SqlParameter("@KsPrintReceiptMent", txtKsPrintReceiptMent.Text),
                                       New SqlParameter("@KsPrintComTF", chkKsPrintComTF.Checked),
                                       New SqlParameter("@KsPrintMemberTF", chkKsPrintMemberTF.Checked),
                                       New SqlParameter("@KsPrintPayServiceTF", chkKsPrintPayServiceTF.Checked),
                                       New SqlParameter("@KsPrintPointTF", chkKsPrintPointTF.Checked),
                                       New SqlParameter("@KsPrintBarCodeTF", chkKsPrintBarCodeTF.Checked),
                                       New SqlParameter("@KsPrintBarCodeType", IIf(rsKsPrintBarCodeType.Checked = True, 1, 2)),
                                       New SqlParameter("@KsSignType", cboKsSignType.fnGetSelectedCode))

            ' When blnNewTranWaterMarkTF is set, sbDocUpdate is called. In that case this method
            ' does not itself add the work entry, show the message or set DialogResult.
            If blnNewTranWaterMarkTF Then
                sbDocUpdate()
            Else
                ' Records the settings change as a work entry before confirming it to the user.
                fnAddWorking(WORK_RUN, "[설정] 출력물 설정 변경", 0, 0, 0, 0, False)

                ShowMsg("설정 정보가 변경되었습니다.",
                      MsgBoxStyle.Information)
                ' Setting DialogResult to OK closes a modally shown form and reports success to
                ' the caller. On the error path it is never set, so the dialog stays open.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            '----- <에러로그> -----
            fnErrorReport(Me.Text, ex)
            '----- </에러로그> -----
        Finally
            '----- <커서변경> -----
            Me.Cursor = Cursors.Default
            '----- </커서변경> -----
        End Try
    End Sub
#End Region
End Class
