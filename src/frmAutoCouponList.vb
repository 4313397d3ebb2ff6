' Lists the logged-in user's automatic discount coupons and lets the user pick one. On load, a
' stored procedure keyed by the login user key returns one row per coupon, and each row is kept in
' its list item's Tag. Selecting an item copies that row's AutoCouponKey into a field where 0
' means nothing is chosen. OK or a double-click closes the dialog with OK only when that key is
' nonzero, and the caller then reads the row through fnGetCouponData.
Imports System.Data.SqlClient

Public Class frmAutoCouponList
    ''' <summary>
    ''' Zero means no coupon is selected. The selection handler sets it, and sbMemberSelect checks
    ''' it before closing.
    ''' </summary>
    Private intAutoCouponKey As Integer = 0

    Private Sub frmAutoCouponList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_autocoupon()
    End Sub
    ''' <summary>
    ''' Reads the first selected item, so call it only after the dialog has returned OK with a
    ''' selection.
    ''' </summary>
    Public Function fnGetCouponData() As RiverControl.RcCode
        Return RiverControl.RcCode.fnCtype(lvAutoCoupon.SelectedItems(0).Tag)
    End Function
    Private Sub update_autocoupon()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOCOUPON_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' EndUpdate sits in Finally, so the list still redraws and the cursor resets when the
            ' query or row formatting throws.
            lvAutoCoupon.BeginUpdate()
            lvAutoCoupon.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvAutoCoupon.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    ' The whole row is kept on the item so the selection handler and
                    ' fnGetCouponData can read any column later.
                    lvi.Tag = New RiverControl.RcCode("", dr)
                    lvi.Text = dr("AutoCouponTitle").ToString()
                    ' A rate wins over a fixed price; with both zero the discount cell is left
                    ' blank.
                    If dr("SaleRate") > 0 Then
                        lvi.SubItems.Add(dr("SaleRate") & "% 할인")
                    ElseIf dr("SalePrice") > 0 Then
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("SalePrice")) & "원 할인")
                    Else
                        lvi.SubItems.Add("")
                    End If
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MinPayPrice")) & "원")
                    ' LimitDate codes 0 through 5 become period labels, and any other value gives
                    ' an empty cell.
                    Select Case CInt(dr("LimitDate"))
                        Case 0 : lvi.SubItems.Add("1주일")
                        Case 1 : lvi.SubItems.Add("2주일")
                        Case 2 : lvi.SubItems.Add("1개월")
                        Case 3 : lvi.SubItems.Add("3개월")
                        Case 4 : lvi.SubItems.Add("6개월")
                        Case 5 : lvi.SubItems.Add("1년")
                        Case Else : lvi.SubItems.Add("")
                    End Select
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAutoCoupon.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbMemberSelect()
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvAutoCoupon.DoubleClick
        sbMemberSelect()
    End Sub

    Private Sub sbMemberSelect()
        If intAutoCouponKey = 0 Then
            FUNC_MSGBOX.ShowMsg("할인쿠폰을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lvAutoCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAutoCoupon.SelectedIndexChanged
        If lvAutoCoupon.SelectedItems.Count = 0 Then
            intAutoCouponKey = 0
        Else
            Try
                ' If reading the key fails, the error is reported and the previous key stays.
                intAutoCouponKey = RiverControl.RcCode.fnCtype(lvAutoCoupon.SelectedItems(0).Tag).fnCodeRow("AutoCouponKey")
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
End Class
