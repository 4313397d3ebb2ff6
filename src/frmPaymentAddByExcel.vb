' Reads an Excel sheet into a table, checks its shape, and on OK turns each row into one sale. For
' each row it looks up the member and product, then inserts a transaction and then a payment.
' Cells are read by position, not by header. sbLoadFile sets dtExcel and enables OK; btnOk_Click
' walks its rows and sorts each into arrSuccess or arrFail, writing the failure reason into
' errMsg. A failure in one row is recorded and the loop moves on, so one bad row does not stop the
' others.
Imports System.Data.SqlClient

''' <summary>
''' Registers sales from the rows of an Excel file. Each row names its member (by member number,
''' else by a name only one member has) and its product by name. After OK the caller hands the
''' rows that were registered and the rows that were not (each with its reason in errMsg) to
''' frmPaymentAddByExcelResult.
''' </summary>
Public Class frmPaymentAddByExcel
    ' 이름, 회원번호, 상품명, 옵션명, 수량, 할인금액, 미수금액, 납부금액, 납부방법, 카드사/은행, 담당자, 메모, 판매일자, 납부일자
    Private Const COLUMN_COUNT As Integer = 14

    Private strFileName As String = ""
    ''' <summary>
    ''' Nothing until a file passes the checks in sbLoadFile. btnOk_Click does nothing while it is
    ''' Nothing.
    ''' </summary>
    Private dtExcel As DataTable
    ''' <summary>
    ''' Both lists hold the DataRows of dtExcel themselves, so a failed row carries its errMsg with
    ''' it. Both lists are cleared at the start of each run.
    ''' </summary>
    Private arrSuccess As New ArrayList
    Private arrFail As New ArrayList

    Public Sub New(FileName As String)
        InitializeComponent()
        strFileName = FileName
    End Sub

    Public Function fnGetSuccessResult() As ArrayList
        Return arrSuccess
    End Function

    Public Function fnGetFailResult() As ArrayList
        Return arrFail
    End Function

    Private Sub frmPaymentAddByExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFileName.Text = strFileName
        ' The file name given to the constructor is only displayed; nothing is read until
        ' sbLoadFile runs.
        btnOk.Enabled = False
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
        ' State is reset before the picker opens, so cancelling leaves no file loaded and OK
        ' disabled.
        dtExcel = Nothing
        btnOk.Enabled = False
        DataGrid1.DataSource = Nothing
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        sbLoadFile(OpenFileDialog1.FileName)
    End Sub

    ' Reads the file the picker chose; OK becomes available when it holds rows.
    Friend Sub sbLoadFile(FileName As String)
        Try
            strFileName = FileName
            txtFileName.Text = strFileName
            Dim ds As DataSet = RiverControl.RcExcel.fnGetExcelDataSet(strFileName, True)
            If ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("선택한 엑셀 파일에 입력 가능한 데이터가 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' A sheet with fewer than 14 columns is rejected. Extra columns are kept but ignored
            ' by the import.
            If ds.Tables(0).Columns.Count < COLUMN_COUNT Then
                FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." & vbNewLine & lblGuide.Text, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Rows whose template cells are all empty are dropped, from the last row up.
            Dim dtFile As DataTable = ds.Tables(0)
            ' Walking backwards lets RemoveAt drop a row without shifting rows not yet visited.
            ' Only the 14 template columns are tested, so a row with text only in an extra column
            ' is still removed.
            For i As Integer = dtFile.Rows.Count - 1 To 0 Step -1
                Dim blnEmptyTF As Boolean = True
                For j As Integer = 0 To COLUMN_COUNT - 1
                    If dtFile.Rows(i).Item(j).ToString.Trim.Length > 0 Then blnEmptyTF = False
                Next
                If blnEmptyTF Then dtFile.Rows.RemoveAt(i)
            Next
            ' The result form reads the failure reason from this column.
            If Not dtFile.Columns.Contains("errMsg") Then dtFile.Columns.Add("errMsg", GetType(String))

            dtExcel = dtFile
            DataGrid1.DataSource = dtExcel
            ' Every row may have been dropped as empty, in which case OK stays off.
            btnOk.Enabled = dtExcel.Rows.Count > 0
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the key only when exactly one member matches exactly; otherwise it returns 0 and
    ''' sets strErr. The member number takes priority when present. For example, a blank number with
    ''' a name shared by two members gives the several-members message, while a filled number
    ''' ignores the name altogether.
    ''' </summary>
    Private Function fnFindMemberKey(strMemberNo As String, strMemberName As String, ByRef strErr As String) As Integer
        Dim dtMember As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_SIMPLE_ALL",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", -1),
                                            New SqlParameter("@UserName", ""),
                                            New SqlParameter("@MemberGroupKey", 0),
                                            New SqlParameter("@MemberTagKey", 0),
                                            New SqlParameter("@SearchKeywordAll", IIf(strMemberNo.Length > 0, strMemberNo, strMemberName).ToString.Replace("%", "")))
        ' The search may return partial matches, so rows are filtered again here by exact equality
        ' of the number or the name.
        Dim lstKey As New List(Of Integer)
        For Each dr As DataRow In dtMember.Rows
            If strMemberNo.Length > 0 Then
                If dr("MemberNo").ToString = strMemberNo Then lstKey.Add(CInt(dr("MemberKey")))
            ElseIf dr("MemberName").ToString = strMemberName Then
                lstKey.Add(CInt(dr("MemberKey")))
            End If
        Next
        If lstKey.Count = 1 Then Return lstKey(0)
        ' A duplicated member number and a duplicated name both produce the same several-members
        ' message.
        strErr = IIf(lstKey.Count = 0, "회원 없음", "같은 이름의 회원이 여럿").ToString
        Return 0
    End Function

    ''' <summary>
    ''' Returns the first row whose name equals the search text exactly, or Nothing. Products whose
    ''' names only contain the text are skipped.
    ''' </summary>
    Private Function fnFindProduct(strProductName As String) As DataRow
        Dim dtProduct As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ProductType", -1),
                                            New SqlParameter("@GroupKey", 0),
                                            New SqlParameter("@SearchKeyword", strProductName),
                                            New SqlParameter("@SoldOutTF", True),
                                            New SqlParameter("@UseOnlyTF", False))
        For Each dr As DataRow In dtProduct.Rows
            If dr("ProductName").ToString = strProductName Then Return dr
        Next
        Return Nothing
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If dtExcel Is Nothing Then Exit Sub
        ' The prompt shows how many rows will be attempted. Any answer other than Yes leaves
        ' everything untouched.
        If FUNC_MSGBOX.ShowMsg(dtExcel.Rows.Count & "건의 판매 내역을 등록합니다. 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> DialogResult.Yes Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Controls are locked while the rows are processed and unlocked in Finally.
            pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
            arrSuccess.Clear()
            arrFail.Clear()

            For Each r As DataRow In dtExcel.Rows
                ' The Try is per row, so a conversion or database error marks only this row as
                ' failed, using the exception message.
                Try
                    Dim strErr As String = ""
                    ' Column 1 holds the member number and column 0 the name; both are trimmed
                    ' before matching.
                    Dim intMemberKey As Integer = fnFindMemberKey(r(1).ToString.Trim, r(0).ToString.Trim, strErr)
                    If intMemberKey = 0 Then
                        r("errMsg") = strErr
                        arrFail.Add(r)
                        Continue For
                    End If
                    Dim drProduct As DataRow = fnFindProduct(r(2).ToString.Trim)
                    If drProduct Is Nothing Then
                        r("errMsg") = "상품 없음"
                        arrFail.Add(r)
                        Continue For
                    End If

                    ' Commas are removed, so 1,200 reads as 1200, and Val reads a blank cell as 0.
                    ' The quantity is raised to at least 1, so blank, 0 or negative counts become
                    ' 1. A value outside the Integer range makes CInt throw, which fails the row.
                    Dim intPayCount As Integer = Math.Max(1, CInt(Val(r(4).ToString.Replace(",", ""))))
                    Dim intSalePrice As Integer = CInt(Val(r(5).ToString.Replace(",", "")))
                    Dim intUnPayPrice As Integer = CInt(Val(r(6).ToString.Replace(",", "")))
                    Dim intPayPrice As Integer = CInt(Val(r(7).ToString.Replace(",", "")))
                    Dim dtpSellDate As Date = Now
                    Dim dtpPayDate As Date = Now
                    If IsDate(r(12)) Then dtpSellDate = CDate(r(12))
                    ' A sale date cell that is not a date becomes now. A pay date cell that is not
                    ' a date follows the sale date, not now.
                    If IsDate(r(13)) Then dtpPayDate = CDate(r(13)) Else dtpPayDate = dtpSellDate

                    ' Term products end after their months and days from the sale, or after five
                    ' years when they have none, as in the sale form.
                    Dim intProductType As Integer = CInt(drProduct("ProductType"))
                    Dim dtpLimitDate As Date = Now
                    ' For example, LimitMonth 1 with LimitDay 10 ends one month and ten days after
                    ' the sale date. Product types outside 1 to 4 keep now as the limit date.
                    If intProductType >= 1 And intProductType <= 4 Then
                        If CInt(drProduct("LimitMonth")) = 0 And CInt(drProduct("LimitDay")) = 0 Then
                            dtpLimitDate = dtpSellDate.AddYears(5)
                        Else
                            dtpLimitDate = dtpSellDate.AddMonths(CInt(drProduct("LimitMonth"))).AddDays(CInt(drProduct("LimitDay")))
                        End If
                    End If

                    ' The transaction is inserted first because its key is passed to the payment
                    ' insert below.
                    Dim intTransactionKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                      New SqlParameter("@MemberKey", intMemberKey),
                                      New SqlParameter("@PayPrice", intPayPrice),
                                      New SqlParameter("@PayCash", 0),
                                      New SqlParameter("@PayCredit", 0),
                                      New SqlParameter("@PayBank", r(9).ToString.Trim),
                                      New SqlParameter("@CreditInstall", 0)))

                    ' Remaining uses scale with quantity: LimitCount 10 with quantity 2 stores 20,
                    ' and LimitTime works the same way. Receipt, SMS, coupon and point options are
                    ' all sent as off or zero.
                    Dim intPaymentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@PaymentKey", 0),
                                      New SqlParameter("@MemberKey", intMemberKey),
                                      New SqlParameter("@ProductKey", CInt(drProduct("ProductKey"))),
                                      New SqlParameter("@ProductName", drProduct("ProductName").ToString),
                                      New SqlParameter("@OptionName", r(3).ToString.Trim),
                                      New SqlParameter("@ProductType", intProductType),
                                      New SqlParameter("@PayCount", intPayCount),
                                      New SqlParameter("@SalePrice", intSalePrice),
                                      New SqlParameter("@PayPrice", intPayPrice),
                                      New SqlParameter("@UnPayPrice", intUnPayPrice),
                                      New SqlParameter("@PayMethod", r(8).ToString.Trim),
                                      New SqlParameter("@PayBank", r(9).ToString.Trim),
                                      New SqlParameter("@CreditInstall", 0),
                                      New SqlParameter("@EtcMemo", r(11).ToString),
                                      New SqlParameter("@SellDate", dtpSellDate),
                                      New SqlParameter("@PayDate", dtpPayDate),
                                      New SqlParameter("@LimitDate", dtpLimitDate),
                                      New SqlParameter("@RemainCount", CInt(drProduct("LimitCount")) * intPayCount),
                                      New SqlParameter("@RemainTime", CInt(drProduct("LimitTime")) * intPayCount),
                                      New SqlParameter("@CashReceiptTF", False),
                                      New SqlParameter("@TaxReceiptTF", False),
                                      New SqlParameter("@CashCreditTF", False),
                                      New SqlParameter("@PaymentUserName", r(10).ToString.Trim),
                                      New SqlParameter("@SendSmsTF", False),
                                      New SqlParameter("@SmsProductName", drProduct("ProductName").ToString),
                                      New SqlParameter("@SmsPayPrice", intPayPrice),
                                      New SqlParameter("@CouponKey", 0),
                                      New SqlParameter("@CouponNumberKey", 0),
                                      New SqlParameter("@MemberPoint", 0),
                                      New SqlParameter("@eReceiptCode", ""),
                                      New SqlParameter("@KsCatKey", 0),
                                      New SqlParameter("@TransactionKey", intTransactionKey)))
                    ' Only a positive payment key counts as success.
                    If intPaymentKey > 0 Then
                        arrSuccess.Add(r)
                    Else
                        r("errMsg") = "등록 실패"
                        arrFail.Add(r)
                    End If
                Catch ex As Exception
                    r("errMsg") = ex.Message
                    arrFail.Add(r)
                End Try
            Next

            ' One work-log entry covers the whole run and carries the success count.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "판매 엑셀 등록(" & arrSuccess.Count & "건)", 0, 0, 0, 0, False)
            FUNC_MSGBOX.ShowMsg(arrSuccess.Count & "건의 판매 등록이 완료되었습니다." & IIf(arrFail.Count > 0, " (실패: " & arrFail.Count & "건)", "").ToString, MsgBoxStyle.Information)
            ' OK is returned even when every row failed, so the caller still gets both lists to
            ' show.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' OK is enabled again here. After a completed run DialogResult is already set, which
            ' closes the modal form.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
