' Loads once, in Load, the payments made on one day within the logged-in shop and user scope. It
' lists them and shows their summed price and row count. The date range is built from the day
' passed to the constructor.
Imports System.Data.SqlClient

''' <summary>
''' Lists the payments of one day, with their total.
''' </summary>
Public Class frmStatusPaymentDetail
    Private dtpSeedDate As Date

    Public Sub New(SeedDate As Date)
        InitializeComponent()
        ' .Date drops the time part, so the pay range below starts at midnight whatever time the
        ' caller passed.
        dtpSeedDate = SeedDate.Date
    End Sub

    Private Sub frmStatusPaymentDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitle.Text = "판매 상세 (" & dtpSeedDate.ToString("yyyy-MM-dd") & ")"
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The sale-date bounds go as DBNull, and only the pay range is given: the seed day
            ' from 00:00:00 up to 23:59:59, one second before the next midnight.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@SellStartDate", DBNull.Value),
                                            New SqlParameter("@SellEndDate", DBNull.Value),
                                            New SqlParameter("@PayStartDate", dtpSeedDate),
                                            New SqlParameter("@PayEndDate", dtpSeedDate.AddDays(1).AddSeconds(-1)),
                                            New SqlParameter("@SearchKeyword", ""))

            Dim lngTotal As Long = 0
            lvPayment.BeginUpdate()
            lvPayment.Items.Clear()
            For Each r As DataRow In dt.Rows
                With lvPayment.Items.Add(CDate(r("PayDate")).ToString("yyyy-MM-dd HH:mm"))
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(FUNC_MEMBER.fnGetName(r("MemberKey"), r("MemberName").ToString))
                    .SubItems.Add(r("ProductName").ToString)
                    .SubItems.Add(r("PayCount").ToString)
                    .SubItems.Add(r("PayMethod").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(r("PayPrice").ToString))
                End With
                ' Each PayPrice goes through CLng, so rows of 15000 and 3000 give lngTotal 18000,
                ' shown with a count of 2. A DBNull price throws, the error report is shown, and
                ' the total text is never set.
                lngTotal += CLng(r("PayPrice"))
            Next
            txtTotal.Text = RiverControl.RcUserLib.fnFormatComma(lngTotal.ToString) & " 원 (" & dt.Rows.Count & "건)"
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayment.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
