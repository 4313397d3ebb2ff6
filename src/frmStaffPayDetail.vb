' Shows one staff pay record in read-only form. On load, a stored procedure returns the pay
' header, which fills the date, month and real-pay boxes and supplies the base, allowance and
' deduction totals. A second procedure returns the pay items, which are listed with those totals
' as base, subtotal, deduction-total and net-pay rows. The two keys given to the constructor
' choose the record, and errors go to the shared error reporter.
Imports RiverControl

Public Class frmStaffPayDetail

    Private intLoginKey As Integer = 0
    Private intPayKey As Integer = 0
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New(ByVal LoginKey As Integer, ByVal PayKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
        intPayKey = PayKey
    End Sub


    Private Sub frmStaffPayDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_Staff_Pay()
    End Sub

    Private Sub UpdateList_Staff_Pay()
        Try

            Me.Cursor = Cursors.WaitCursor
            ' The same dt holds the header result first and is then replaced by the item result.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_SELECT", New SqlClient.SqlParameter() {
                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                New SqlClient.SqlParameter("@PayKey", intPayKey)
                       })

            Dim intSalaryBase As Integer = 0
            Dim intSalaryAllowance As Integer = 0
            Dim intSalaryDeduction As Integer = 0

            ' If several header rows come back, the last one's values stay; with none, the three
            ' totals remain 0.
            If dt.Rows.Count > 0 Then
                For Each dr As System.Data.DataRow In dt.Rows
                    Me.txtPayDate.Text = RcUserLib.fnFormatDate(dr("PayDate"))
                    Me.txtPayYearMonth.Text = dr("PayYearMonth")
                    Me.txtSalaryRealPay.Text = RcUserLib.fnFormatComma(dr("SalaryRealPay"))
                    intSalaryBase = CInt(dr("SalaryBase"))
                    intSalaryAllowance = CInt(dr("SalaryAllowance"))
                    intSalaryDeduction = CInt(dr("SalaryDeduction"))
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_PAYITEM_SELECT", New SqlClient.SqlParameter() {
                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                New SqlClient.SqlParameter("@PayKey", intPayKey)
                       })

            ' The Finally block calls EndUpdate, so repainting resumes even when a query or
            ' conversion throws.
            lvPayDetail.BeginUpdate()
            lvPayDetail.Items.Clear()
            Dim intPayItemType As Integer = 0
            ' With no item rows the list stays empty, including the base pay row.
            If dt.Rows.Count > 0 Then

                ' 기본급 추가
                Dim lvg As ListViewItem = lvPayDetail.Items.Add("", 0)
                ' Needed so each subitem's own ForeColor or BackColor is drawn instead of the row
                ' style.
                lvg.UseItemStyleForSubItems = False
                lvg.Text = "지급"
                lvg.SubItems.Add("기본급")
                lvg.SubItems.Add(RcUserLib.fnFormatComma(CStr(intSalaryBase))).ForeColor = Color.OrangeRed

                Dim itm As ListViewItem
                For Each dr As System.Data.DataRow In dt.Rows

                    ' Adds the payment subtotal once, when the type changes away from 1. With
                    ' types 1,1,2 it appears before the third row. No subtotal appears if every
                    ' item is type 1 or the first item is not type 1. The amount comes from the
                    ' header totals, not from summing item prices.
                    If intPayItemType = 1 And intPayItemType <> CInt(dr("PayItemType")) Then
                        Dim itm_pay_tot As ListViewItem = lvPayDetail.Items.Add("", 9)
                        itm_pay_tot.UseItemStyleForSubItems = False
                        itm_pay_tot.Text = ""
                        itm_pay_tot.SubItems.Add("지급 합계")
                        itm_pay_tot.SubItems.Add(RcUserLib.fnFormatComma(CStr(intSalaryBase + intSalaryAllowance))).ForeColor = Color.OrangeRed
                    End If

                    ' 지급과 공제 분리
                    itm = lvPayDetail.Items.Add("", 0)
                    itm.UseItemStyleForSubItems = False
                    ' Any type other than 1 is shown as a deduction.
                    If CInt(dr("PayItemType")) = 1 Then
                        ' 지급
                        itm.Text = "지급"
                        itm.SubItems.Add(dr("PayItemName").ToString)
                        itm.SubItems.Add(RcUserLib.fnFormatComma(dr("PayItemPrice").ToString)).ForeColor = Color.OrangeRed
                    Else
                        ' 공제
                        itm.Text = "공제"
                        itm.SubItems.Add(dr("PayItemName").ToString)
                        itm.SubItems.Add(RcUserLib.fnFormatComma(dr("PayItemPrice").ToString)).ForeColor = Color.DodgerBlue
                    End If
                    itm = Nothing

                    intPayItemType = CInt(dr("PayItemType"))

                Next

                ' Added whenever items exist, even when no deduction rows were listed.
                Dim itm_tot_ As ListViewItem = lvPayDetail.Items.Add("", 10)
                itm_tot_.UseItemStyleForSubItems = False
                itm_tot_.Text = ""
                itm_tot_.SubItems.Add("공제 합계")
                itm_tot_.SubItems.Add(RcUserLib.fnFormatComma(CStr(intSalaryDeduction))).ForeColor = Color.DodgerBlue

                Dim itm_tot As ListViewItem = lvPayDetail.Items.Add("", 3)
                itm_tot.UseItemStyleForSubItems = False
                itm_tot.BackColor = Color.LightYellow
                itm_tot.Text = ""
                itm_tot.SubItems.Add("차인지급액").BackColor = Color.LightYellow
                ' Net pay is computed from the header totals rather than read from SalaryRealPay,
                ' e.g. 2,000,000 + 300,000 − 250,000 = 2,050,000.
                itm_tot.SubItems.Add(RcUserLib.fnFormatComma(CStr(intSalaryBase + intSalaryAllowance - intSalaryDeduction)), Color.Black, Color.LightYellow, itm_tot.Font)
                itm_tot = Nothing

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayDetail.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
