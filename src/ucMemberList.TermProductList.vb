' Fills the term-product list view from a stored procedure, for the product group picked in
' cboProductGroupTerm. A fixed first row stands for all products. After it comes one row for each
' returned product, showing a colored type label, the name, the price and a usage limit. The row
' whose key equals intProductKey is selected. Errors are passed to fnErrorReport, and the Finally
' block ends the list update and resets the cursor on both paths.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports RiverControl
Imports RiverControl.RcUserLib
Imports RiverControl.RcEnum


Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Private Sub update_product_term()
        Try
            Me.Cursor = Cursors.WaitCursor
#Region " MAKE DATATABLE "
            ' The result goes into the shared dt field, filtered by the logged-in user's key, the
            ' selected group key and both flags set to true.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", New SqlParameter() {
                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@GroupKey", cboProductGroupTerm.fnGetSelectedKey),
                                        New SqlParameter("@UseOnlyTF", True),
                                        New SqlParameter("@ServiceOnlyTF", True)})


#End Region
#Region " BEIGIN UPDATE LISTVIEW "
            lvMemberListProductTerm.BeginUpdate()
            lvMemberListProductTerm.Items.Clear()
            ' The all-products row uses image index 9 and an RcCode built without a data row,
            ' unlike product rows, which carry their DataRow. Its blank sub-items keep it as wide
            ' as the product rows.
            With lvMemberListProductTerm.Items.Add("", 9)
                .UseItemStyleForSubItems = True
                .BackColor = Color.LightYellow
                .Tag = New RcCode("")
                .SubItems.Add("전체 회원권")
                .SubItems.Add("")
                .SubItems.Add("")
            End With
#Region " LOOP DATATABLE "
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvMemberListProductTerm.Items.Add("", 0)
                        ' This is turned off so the type color below tints only the first column
                        ' and not the whole row.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        ' A type outside these five cases leaves the label empty and the color at
                        ' its default.
                        Select Case CInt(dr("ProductType"))
                            Case ENUM_PRODUCT_TYPE.PRODUCT_SELL
                                .Text = "판매"
                                .ForeColor = Color.MediumSeaGreen
                            Case ENUM_PRODUCT_TYPE.PRODUCT_RENT
                                .Text = "기간"
                                .ForeColor = Color.DodgerBlue
                            Case ENUM_PRODUCT_TYPE.PRODUCT_COUPON
                                .Text = "쿠폰"
                                .ForeColor = Color.OrangeRed
                            Case ENUM_PRODUCT_TYPE.PRODUCT_TERM
                                .Text = "시간"
                                .ForeColor = Color.MediumOrchid
                            Case ENUM_PRODUCT_TYPE.PRODUCT_RENT_SELL
                                .Text = "대여"
                                .ForeColor = Color.DarkOrange
                        End Select
                        .SubItems.Add(dr("ProductName").ToString)

                        ' The price appears only when both menu flags are true; otherwise a blank
                        ' cell keeps the later columns aligned.
                        If Not VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF Or Not VARS_MENUUSE.VARS_MENU_PAYMENT_TF Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(fnFormatComma(dr("ProductPrice").ToString))
                        End If

                        Select Case CInt(dr("ProductType"))
                            Case ENUM_PRODUCT_TYPE.PRODUCT_SELL
                                .SubItems.Add("")
                            Case ENUM_PRODUCT_TYPE.PRODUCT_RENT, ENUM_PRODUCT_TYPE.PRODUCT_RENT_SELL
                                ' LimitMonth 3 and LimitDay 10 give "3개월 10일", while 3 and 0 give
                                ' "3개월". When both are zero, no cell is added for that row.
                                If CInt(dr("LimitMonth")) > 0 And CInt(dr("LimitDay")) > 0 Then
                                    .SubItems.Add(dr("LimitMonth").ToString + "개월 " + dr("LimitDay").ToString + "일")
                                ElseIf CInt(dr("LimitMonth")) > 0 Then
                                    .SubItems.Add(dr("LimitMonth").ToString + "개월")
                                ElseIf CInt(dr("LimitDay")) > 0 Then
                                    .SubItems.Add(dr("LimitDay").ToString + "일")
                                End If
                            Case ENUM_PRODUCT_TYPE.PRODUCT_COUPON
                                .SubItems.Add(dr("LimitCount").ToString + "회")
                            Case ENUM_PRODUCT_TYPE.PRODUCT_TERM
                                .SubItems.Add(dr("LimitTime").ToString + "시간")
                        End Select

                        ' This keeps the product held in intProductKey selected after the list is
                        ' rebuilt.
                        If intProductKey = dr("ProductKey") Then
                            .Selected = True
                        End If
                    End With
                Next
            End If
#End Region
#End Region
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Calling EndUpdate here lets the list repaint even when the query or a row throws.
            lvMemberListProductTerm.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
