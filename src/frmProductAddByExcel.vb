' Loads the first table of an Excel file into a grid and registers one product per row through
' CS_USER_PRODUCT_INSERT. sbLoadFile checks the table, drops blank rows and adds an errMsg column;
' only then is OK enabled. On OK each row is inserted on its own, so a failed row is marked in
' errMsg and counted while the rest go on; the dialog closes with OK only when no row failed.
Imports System.Data.SqlClient

''' <summary>
''' Registers products from the rows of an Excel file and tells how many were registered.
''' </summary>
Public Class frmProductAddByExcel
    ' 상품분류, 상품명, 판매금액, 입고금액, 바코드, 상품설명
    Private Const COLUMN_COUNT As Integer = 6

    ''' <summary>
    ''' Holds the path given to the constructor and is replaced by each file sbLoadFile reads.
    ''' </summary>
    Private strFileName As String = ""
    ''' <summary>
    ''' Set only by sbLoadFile after its checks pass; btnLoad_Click clears it before opening the
    ''' picker, and btnOk_Click exits while it is Nothing.
    ''' </summary>
    Private dtExcel As DataTable

    ''' <summary>
    ''' The constructor only records the path and shows it at load; no rows are read until
    ''' sbLoadFile runs.
    ''' </summary>
    Public Sub New(FileName As String)
        InitializeComponent()
        strFileName = FileName
    End Sub

    Private Sub frmProductAddByExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFileName.Text = strFileName
        btnOk.Enabled = False
        ' The group combo is filled here because rows are matched to groups by their names in it.
        FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "")
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
        ' Reset before the picker opens, so a cancelled pick leaves no old table behind and OK
        ' stays disabled.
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
            ' Extra columns are allowed; only tables with fewer than the six columns the rows are
            ' read from are refused.
            If ds.Tables(0).Columns.Count < COLUMN_COUNT Then
                FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." & vbNewLine & lblGuide.Text, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Rows whose template cells are all empty are dropped, from the last row up.
            Dim dtFile As DataTable = ds.Tables(0)
            ' The loop runs from the last row down so RemoveAt never shifts a row not yet checked:
            ' removing row 2 of rows 0 to 3 leaves rows 0 and 1 where they were.
            For i As Integer = dtFile.Rows.Count - 1 To 0 Step -1
                Dim blnEmptyTF As Boolean = True
                ' Only the first six cells decide emptiness; text in later columns does not keep a
                ' row.
                For j As Integer = 0 To COLUMN_COUNT - 1
                    If dtFile.Rows(i).Item(j).ToString.Trim.Length > 0 Then blnEmptyTF = False
                Next
                If blnEmptyTF Then dtFile.Rows.RemoveAt(i)
            Next
            ' The result form reads the failure reason from this column.
            If Not dtFile.Columns.Contains("errMsg") Then dtFile.Columns.Add("errMsg", GetType(String))

            dtExcel = dtFile
            DataGrid1.DataSource = dtExcel
            btnOk.Enabled = dtExcel.Rows.Count > 0
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If dtExcel Is Nothing Then Exit Sub
        If FUNC_MSGBOX.ShowMsg(dtExcel.Rows.Count & "건의 상품을 등록합니다. 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> DialogResult.Yes Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
            Dim intOk As Integer = 0
            Dim intFail As Integer = 0

            For Each r As DataRow In dtExcel.Rows
                ' Columns are read by position: 0 group, 1 name, 2 sale price, 3 purchase price, 4
                ' barcode, 5 description.
                Dim strProductName As String = r(1).ToString.Trim
                If strProductName.Length = 0 Then
                    r("errMsg") = "상품명 없음"
                    intFail += 1
                    Continue For
                End If

                ' The group is found by its name; an unknown name registers the product without one.
                Dim intGroupKey As Integer = 0
                Dim strGroupName As String = ""
                ' FindStringExact ignores case but needs the whole name; a blank or unmatched cell
                ' leaves key 0 and an empty group name.
                Dim intGroupIndex As Integer = cboProductGroup.FindStringExact(r(0).ToString.Trim)
                If intGroupIndex >= 0 Then
                    ' The combo is moved to the match so fnGetComboValue reads that group's key;
                    ' it stays on the last matched group afterwards.
                    cboProductGroup.SelectedIndex = intGroupIndex
                    intGroupKey = CInt(Val(RiverControl.RcCode.fnGetComboValue(cboProductGroup, "0")))
                    strGroupName = cboProductGroup.Text
                End If

                Try
                    Dim intProductKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@ProductKey", 0),
                                      New SqlParameter("@GroupKey", intGroupKey),
                                      New SqlParameter("@GroupName", strGroupName),
                                      New SqlParameter("@ProductName", strProductName),
                                      New SqlParameter("@ProductDesc", r(5).ToString.Trim),
                                      New SqlParameter("@ProductDescUrl", ""),
                                      New SqlParameter("@ProductPriceIn", CInt(Val(r(3).ToString.Replace(",", "")))),
                                      New SqlParameter("@ProductPrice", CInt(Val(r(2).ToString.Replace(",", "")))),
                                      New SqlParameter("@TaxFreeTF", True),
                                      New SqlParameter("@ProductType", 0),
                                      New SqlParameter("@LimitMonth", 0),
                                      New SqlParameter("@LimitDay", 0),
                                      New SqlParameter("@LimitCount", 0),
                                      New SqlParameter("@LimitTime", 0),
                                      New SqlParameter("@LimitMinuteTF", False),
                                      New SqlParameter("@AttendPerWeek", 0),
                                      New SqlParameter("@AttendWeekDayTF", True),
                                      New SqlParameter("@MemberPoint", 0),
                                      New SqlParameter("@BarCode", r(4).ToString.Trim),
                                      New SqlParameter("@UseTF", True),
                                      New SqlParameter("@FavorTF", False),
                                      New SqlParameter("@ManageTF", False),
                                      New SqlParameter("@StockTF", False),
                                      New SqlParameter("@OutReserveTF", False)))
                    ' A returned key above zero counts as registered; anything else marks the row
                    ' as failed.
                    If intProductKey > 0 Then
                        intOk += 1
                    Else
                        r("errMsg") = "등록 실패"
                        intFail += 1
                    End If
                Catch ex As Exception
                    ' Per-row exceptions are caught here so one bad row does not stop the rest;
                    ' the message goes into errMsg.
                    r("errMsg") = ex.Message
                    intFail += 1
                End Try
            Next

            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "상품 엑셀 등록(" & intOk & "건)", 0, 0, 0, 0, False)
            FUNC_MSGBOX.ShowMsg(intOk & "건의 상품 등록이 완료되었습니다." & IIf(intFail > 0, " (실패: " & intFail & "건, 표의 errMsg 참고)", "").ToString, MsgBoxStyle.Information)
            ' With any failure the dialog stays open so the grid's errMsg column can be read.
            If intFail = 0 Then Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
