' Keeps the form's list of selected order lines, arrSelected, in step with menu clicks and with
' the discount and coupon dialogs, and calls update_menu_selected after each change. Each line is
' a RiverControl.RcCode identified by its fnText product key together with fnCode(1) name and
' fnCode(2) option, with fnCode(3) as count, fnCode(4) as unit price and fnCode(5) as the line's
' discount. Menu clicks add or merge lines, and clicks on the selected list take one unit away.
' The discount and coupon handlers overwrite fnCode(5) on the lines, either as a percentage or by
' spreading one amount in list order.
Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

#Region " 변수선언 "
    '리스트 사용
#End Region

#Region " 기본 컨트롤 이벤트 "
#End Region

#Region " 메뉴/ 주문 컨트롤 이벤트 "
    Private Sub MenuGroupClick(sender As Object, e As EventArgs)
        Try
            ' sender.Tag is read late-bound, so the clicked control must carry the group key in
            ' its Tag; update_product then runs with the new intGroupKey.
            intGroupKey = sender.tag
            update_product()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    '메뉴 클릭

    Private Sub MenuClick(ProductKey As Integer, drItem As System.Data.DataRow, ProductName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)
        Try
            ' blnReturn serves as a skip flag: it is set when the option dialog is cancelled or
            ' when an existing line takes the click, and either way no new line is added.
            Dim blnReturn As Boolean = False

            '추가옵션상품
            If OptionCount > 0 Then
                ' Products with options go through the selector first; the chosen option name and
                ' price replace the arguments, so the matching below compares against the picked
                ' option.
                Dim frmOption As frmMemberPaymentProductOptionSelector = New frmMemberPaymentProductOptionSelector(ProductKey, ProductName, ProductPrice)
                If frmOption.ShowDialog = Windows.Forms.DialogResult.OK Then
                    OptionName = frmOption.fnGetProductOption()
                    ProductPrice = frmOption.fnGetProductPrice()
                Else
                    ' Cancelling skips both the merge and the add, but update_menu_selected below
                    ' still runs.
                    blnReturn = True
                End If

            End If

            '동일옵션상품
            If blnReturn = False Then
                For Each rc As RiverControl.RcCode In arrSelected
                    ' A line matches on product key, name and option together, so the same product
                    ' with a different option gets its own line; the loop does not stop at the
                    ' first match.
                    If rc.fnText = ProductKey And rc.fnCode(1) = ProductName And rc.fnCode(2) = OptionName Then
                        blnReturn = True

                        '현재상품 할인 추가
                        rc.fnCode(5) += ProductSale
                        rc.fnCode(3) += 1

                        ' The count on one line stops at 1000, and the product's discount added
                        ' above is taken back when the count is capped.
                        If rc.fnCode(3) = 1001 Then
                            rc.fnCode(3) = 1000
                            rc.fnCode(5) -= ProductSale
                        End If
                    End If

                Next
            End If

            '상품추가
            If blnReturn = False Then
                ' With no matching line, a new one is built from the arguments, starting at
                ' ProductCount rather than at 1.
                Dim rc As RiverControl.RcCode = New RiverControl.RcCode(ProductKey, drItem, ProductName, OptionName, ProductCount, ProductPrice, ProductSale, ProductUnCollect, ProductPoint)
                arrSelected.Add(rc)

            End If

            ' Reached on every path through the method, including a cancelled option dialog.
            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(MyBase.Text, ex)

        End Try

    End Sub

    Private Sub SelectedClick(ProductKey As Integer, drItem As System.Data.DataRow, ProductName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)
        Try
            For i As Integer = 0 To arrSelected.Count - 1
                If arrSelected(i).fnText = ProductKey And arrSelected(i).fnCode(1) = ProductName And arrSelected(i).fnCode(2) = OptionName Then
                    ' Each click on a selected line takes away one unit; the line's discount in
                    ' fnCode(5) is left unchanged.
                    arrSelected(i).fnCode(3) -= 1

                    If arrSelected(i).fnCode(3) = 0 Then
                        ' The loop's upper bound is fixed when it starts, so after RemoveAt it
                        ' must end at once or the index would run past the shortened list.
                        arrSelected.RemoveAt(i)
                        Exit For
                    End If
                End If
            Next

            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub SelectedPriceUpdate(ProductKey As Integer, drItem As System.Data.DataRow, ProductName As String, OldOptionName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)
        Try
            '상품추가
            For Each rc As RiverControl.RcCode In arrSelected
                ' The line is found by its old option name because the option itself may be what
                ' changes; each matching line then takes all the new values, count included.
                If rc.fnText = ProductKey And rc.fnCode(1) = ProductName And rc.fnCode(2) = OldOptionName Then
                    rc.fnCode(2) = OptionName
                    rc.fnCode(3) = ProductCount
                    rc.fnCode(4) = ProductPrice
                    rc.fnCode(5) = ProductSale
                    rc.fnCode(6) = ProductUnCollect
                    rc.fnCode(7) = ProductPoint
                End If

            Next

            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(MyBase.Text, ex)

        End Try

    End Sub

#Region " 할인/쿠폰 이벤트 "

    '할인
    Private Sub btnDiscountApply_Click(sender As Object, e As EventArgs) Handles btnDiscountApply.Click
        Try
            Dim frmDiscount As frmMemberDiscountApply = New frmMemberDiscountApply()
            If frmDiscount.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Both values start as the dialog's raw figure, which is treated as a percentage
                ' or as an amount depending on the radio buttons.
                Dim intDiscountUnitPrice = frmDiscount.fnGetDiscountPrice
                Dim intDiscountTotalPrice = frmDiscount.fnGetDiscountPrice
                Dim intOptionPrice As Long = 0

                ' With neither button checked, the percentage becomes one amount of the order
                ' total intPriceSum + intPriceSale + intPriceUncollect. For example, 10 on 20000
                ' gives 2000, which the amount branch below then spreads across the lines.
                If frmDiscount.rsDiscountDiv1.Checked = False And frmDiscount.rsDiscountDiv2.Checked = False Then
                    intDiscountUnitPrice = (intPriceSum + intPriceSale + intPriceUncollect) * intDiscountUnitPrice / 100
                    intDiscountTotalPrice = intDiscountUnitPrice
                End If

                For Each rc As RiverControl.RcCode In arrSelected
                    ' intOptionPrice is the line price: unit price fnCode(4) times count
                    ' fnCode(3).
                    intOptionPrice = rc.fnCode(4) * rc.fnCode(3)

                    ' With rsDiscountDiv1 checked alone, each line gets its own percentage; for
                    ' example, 10 on a 3000 line gives 300. With rsDiscountDiv2 also checked,
                    ' intDiscountTotalPrice stays at the raw dialog value, so every line gets that
                    ' same figure.
                    If frmDiscount.rsDiscountDiv1.Checked = True Then
                        '퍼센트
                        If frmDiscount.rsDiscountDiv2.Checked = False Then
                            '옵션당
                            intDiscountTotalPrice = intOptionPrice * intDiscountUnitPrice / 100

                        End If
                    Else
                        '금액
                        If intOptionPrice >= intDiscountUnitPrice Then
                            ' The amount is spread in list order. A line at least as large as the
                            ' remainder takes all of it and leaves 0, so later lines get 0; for
                            ' example, 2500 over 1000 and 4000 gives 1000 and 1500.
                            intDiscountTotalPrice = intDiscountUnitPrice
                            intDiscountUnitPrice = 0
                        Else
                            intDiscountUnitPrice -= intOptionPrice
                            intDiscountTotalPrice = intOptionPrice

                        End If
                    End If

                    ' fnCode(5) is overwritten, not added to, so any earlier discount or coupon
                    ' split on the line is replaced.
                    rc.fnCode(5) = intDiscountTotalPrice
                Next

                update_menu_selected()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(MyBase.Text, ex)

        End Try

    End Sub

    '쿠폰
    Private Sub btnCouponApply_Click(sender As Object, e As EventArgs) Handles btnCouponApply.Click
        Dim frmCoupon As frmMemberCouponApply = New frmMemberCouponApply(intMemberKey, intPriceSum + intPriceSale + intPriceUncollect)
        If frmCoupon.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The coupon keys stay on the form until btnDiscountInit_Click sets them back to 0.
            intCouponKey = frmCoupon.fnGetCouponKey
            intCouponNumberKey = frmCoupon.fnGetCouponNumberKey
            Dim intSaleTotal As Long = frmCoupon.fnGetSalePrice

            ' The coupon is spread by line price, unit price times count, e.g. 5000 over line prices
            ' 3000 and 4000 gives 3000 and 2000. Lines after the one that uses it up carry no
            ' discount.
            For Each rc As RiverControl.RcCode In arrSelected
                ' Clearing first matters because the loop below exits once the coupon is used up
                ' and leaves the later lines untouched.
                rc.fnCode(5) = 0
            Next

            For Each rc As RiverControl.RcCode In arrSelected
                Dim intLinePrice As Long = rc.fnCode(4) * rc.fnCode(3)
                If intLinePrice < intSaleTotal Then
                    rc.fnCode(5) = intLinePrice
                    intSaleTotal -= intLinePrice
                Else
                    rc.fnCode(5) = intSaleTotal
                    intSaleTotal = 0
                End If

                If intSaleTotal = 0 Then Exit For
            Next

            update_menu_selected()

        End If

    End Sub

    '할인쿠폰초기화
    Private Sub btnDiscountInit_Click(sender As Object, e As EventArgs) Handles btnDiscountInit.Click
        Try
            ' Resets both coupon keys and every line's discount to 0, while counts and prices stay
            ' as they are.
            intCouponKey = 0
            intCouponNumberKey = 0
            For Each rc As RiverControl.RcCode In arrSelected
                rc.fnCode(5) = 0
            Next
            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(MyBase.Text, ex)

        End Try

    End Sub

#End Region

#End Region

End Class
