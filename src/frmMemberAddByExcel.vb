' Reads the first sheet of an Excel file into a table of ten fixed columns, shows it in the grid,
' and on OK inserts each row as a member through CS_MEMBER_INSERT. sbLoadFile finds each column by
' its heading through arrHeadings, fills missing columns with empty text, drops blank rows and
' adds an errMsg column. btnOk_Click then reads each row by column position in that same order.
' Rows go by reference into arrSuccess or arrFail, with errMsg set on failures, and the caller
' reads both lists through fnGetSuccessResult and fnGetFailResult after the dialog returns OK.
Imports System.Data.SqlClient

''' <summary>
''' Registers members from the rows of an Excel file. After OK the caller hands the rows that
''' were registered and the rows that were not (each with its reason in errMsg) to
''' frmMemberAddByExcelResult.
''' </summary>
Public Class frmMemberAddByExcel
    ' 회원번호, 이름, 호칭, 별명, 그룹, 주소, 담당자, 휴대폰, 휴대폰2, 메모, each found by its heading:
    ' the member list's Excel file heads the first mobile 휴대폰1, the result lists 휴대폰.
    Private Const COLUMN_COUNT As Integer = 10
    ''' <summary>
    ''' Each entry lists the headings accepted for one column, and its first heading names that
    ''' column in the loaded table. The entry order fixes the positions btnOk_Click reads (1 name, 4
    ''' group, 7 and 8 mobiles, and so on), and COLUMN_COUNT must match the number of entries.
    ''' </summary>
    Private ReadOnly arrHeadings As String()() = {New String() {"회원번호"}, New String() {"이름"}, New String() {"호칭"}, New String() {"별명"}, New String() {"그룹"},
                                                  New String() {"주소"}, New String() {"담당자"}, New String() {"휴대폰", "휴대폰1"}, New String() {"휴대폰2"}, New String() {"메모"}}

    ''' <summary>
    ''' Set by the constructor and replaced by each file loaded; Load only shows it, and rows come
    ''' only through sbLoadFile.
    ''' </summary>
    Private strFileName As String = ""
    ''' <summary>
    ''' Stays Nothing until a file with a name column loads; btnOk_Click exits while it is Nothing.
    ''' </summary>
    Private dtExcel As DataTable
    ''' <summary>
    ''' Both lists hold DataRow objects of dtExcel, not copies, and both are cleared at the start of
    ''' each OK run.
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

    Private Sub frmMemberAddByExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFileName.Text = strFileName
        ' OK stays disabled until sbLoadFile produces at least one row.
        btnOk.Enabled = False
        ' This combo supplies the group names matched against the group column and the group keys
        ' sent with each member.
        FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, "")
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
        ' The old data is cleared before the picker opens, so cancelling it leaves no table and OK
        ' disabled.
        dtExcel = Nothing
        btnOk.Enabled = False
        DataGrid1.DataSource = Nothing
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        sbLoadFile(OpenFileDialog1.FileName)
    End Sub

    ' Reads the file the picker chose; OK becomes available when it holds members.
    Friend Sub sbLoadFile(FileName As String)
        Try
            strFileName = FileName
            txtFileName.Text = strFileName
            ' Only the first table of the returned set is used.
            Dim ds As DataSet = RiverControl.RcExcel.fnGetExcelDataSet(strFileName, True)
            ' An empty file or an empty first sheet stops here; when called from btnLoad_Click the
            ' previous data is already cleared.
            If ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("선택한 엑셀 파일에 입력 가능한 데이터가 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' For each heading set this takes the largest column index among its alternatives, or
            ' -1 when none is present: a file with 휴대폰1 in column 3 and no 휴대폰 gives max(-1, 3) =
            ' 3 for the first mobile.
            Dim arrFound As Integer() = arrHeadings.Select(Function(a) a.Max(Function(h) ds.Tables(0).Columns.IndexOf(h))).ToArray
            ' Only the name column is required; any other missing column becomes empty text below.
            If arrFound(1) < 0 Then
                FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." & vbNewLine & lblGuide.Text, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The columns laid in the order above (the result form reads them by place); rows
            ' whose cells are all empty are dropped, from the last row up.
            Dim dtFile As New DataTable
            For Each a As String() In arrHeadings
                ' Typed Object so each cell keeps the value as read from the sheet.
                dtFile.Columns.Add(a(0), GetType(Object))
            Next
            For Each r As DataRow In ds.Tables(0).Rows
                ' Cells are picked by the found indexes in heading order, so a sheet with its
                ' columns in any order lands in the fixed layout.
                dtFile.Rows.Add(arrFound.Select(Function(i) If(i < 0, "", r(i))).ToArray)
            Next
            ' Walking from the last row up keeps RemoveAt from shifting rows not yet checked: with
            ' rows 0 to 4 and row 2 blank, removing it moves only rows 3 and 4, which were already
            ' checked.
            For i As Integer = dtFile.Rows.Count - 1 To 0 Step -1
                Dim blnEmptyTF As Boolean = True
                For j As Integer = 0 To COLUMN_COUNT - 1
                    ' Cells holding only whitespace count as empty; the loop covers the ten data
                    ' columns only.
                    If dtFile.Rows(i).Item(j).ToString.Trim.Length > 0 Then blnEmptyTF = False
                Next
                If blnEmptyTF Then dtFile.Rows.RemoveAt(i)
            Next
            ' The result form reads the failure reason from this column.
            If Not dtFile.Columns.Contains("errMsg") Then dtFile.Columns.Add("errMsg", GetType(String))

            ' The table is published only after it is complete, so an exception above leaves
            ' dtExcel as it was.
            dtExcel = dtFile
            DataGrid1.DataSource = dtExcel
            ' OK is enabled only if some row is left after the blank rows are removed.
            btnOk.Enabled = dtExcel.Rows.Count > 0
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If dtExcel Is Nothing Then Exit Sub
        ' The count in the question includes rows that will later fail for lack of a name.
        If FUNC_MSGBOX.ShowMsg(dtExcel.Rows.Count & "명의 회원을 등록합니다. 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> DialogResult.Yes Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Disabled for the whole run; the Finally re-enables them, including OK, even after
            ' the dialog result is set.
            pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
            ' Clearing means a second run after an error starts with empty results.
            arrSuccess.Clear()
            arrFail.Clear()

            For Each r As DataRow In dtExcel.Rows
                Dim strMemberName As String = r(1).ToString.Trim
                ' Both mobile numbers are reduced to digits before they are stored; an empty cell
                ' stays empty.
                Dim strMobile1 As String = fnDigits(r(7).ToString)
                Dim strMobile2 As String = fnDigits(r(8).ToString)

                ' A row without a name is marked and skipped without calling the database.
                If strMemberName.Length = 0 Then
                    r("errMsg") = "이름 없음"
                    arrFail.Add(r)
                    Continue For
                End If

                ' The group is found by its name; an unknown name registers the member without one.
                Dim intGroupKey As Integer = 0
                ' The match is exact on the whole trimmed text; the matching entry is selected so
                ' that fnGetComboValue reads its key, which leaves the combo on the last matched
                ' group.
                Dim intGroupIndex As Integer = cboMemberGroup.FindStringExact(r(4).ToString.Trim)
                If intGroupIndex >= 0 Then
                    cboMemberGroup.SelectedIndex = intGroupIndex
                    ' Val turns the combo value into a number, giving 0 for text that does not
                    ' start with digits.
                    intGroupKey = CInt(Val(RiverControl.RcCode.fnGetComboValue(cboMemberGroup, "0")))
                End If

                ' Each row has its own Try, so a failing insert records its message and the loop
                ' goes on to the next row.
                Try
                    ' Only the ten sheet columns come from the row and every other field gets a
                    ' fixed default; the memo is sent untrimmed. The scalar, converted by CInt, is
                    ' taken as the new member key.
                    Dim intMemberKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@MemberKey", 0),
                                      New SqlParameter("@MemberGroupKey", intGroupKey),
                                      New SqlParameter("@UserName", r(6).ToString.Trim),
                                      New SqlParameter("@MemberNo", r(0).ToString.Trim),
                                      New SqlParameter("@MemberName", strMemberName),
                                      New SqlParameter("@CallName", r(2).ToString.Trim),
                                      New SqlParameter("@NickName", r(3).ToString.Trim),
                                      New SqlParameter("@Gender", -1),
                                      New SqlParameter("@AgeRange", 0),
                                      New SqlParameter("@Mobile1", strMobile1),
                                      New SqlParameter("@Mobile2", strMobile2),
                                      New SqlParameter("@TelNum", ""),
                                      New SqlParameter("@FaxNum", ""),
                                      New SqlParameter("@TelMemo", ""),
                                      New SqlParameter("@CardNumber", ""),
                                      New SqlParameter("@KioskPwd", ""),
                                      New SqlParameter("@PostRevDiv", True),
                                      New SqlParameter("@MemberAddr", r(5).ToString.Trim),
                                      New SqlParameter("@MemberZip", ""),
                                      New SqlParameter("@Email", ""),
                                      New SqlParameter("@Homepage", ""),
                                      New SqlParameter("@RegReasonKey", 0),
                                      New SqlParameter("@AdverChannelKey", 0),
                                      New SqlParameter("@BirthYear", 0),
                                      New SqlParameter("@BirthMonth", 0),
                                      New SqlParameter("@BirthDay", 0),
                                      New SqlParameter("@WeddingYear", 0),
                                      New SqlParameter("@WeddingMonth", 0),
                                      New SqlParameter("@WeddingDay", 0),
                                      New SqlParameter("@AnniName", ""),
                                      New SqlParameter("@AnniYear", 0),
                                      New SqlParameter("@AnniMonth", 0),
                                      New SqlParameter("@AnniDay", 0),
                                      New SqlParameter("@CounselTF", False),
                                      New SqlParameter("@CounselReserve", Now),
                                      New SqlParameter("@CarName", ""),
                                      New SqlParameter("@CarNumber", ""),
                                      New SqlParameter("@RegDate", Now),
                                      New SqlParameter("@EndTF", False),
                                      New SqlParameter("@EndDate", Now),
                                      New SqlParameter("@EtcInfo1", ""),
                                      New SqlParameter("@EtcInfo2", ""),
                                      New SqlParameter("@SmsTF", True),
                                      New SqlParameter("@PushTF", True),
                                      New SqlParameter("@MarketingTF", False),
                                      New SqlParameter("@EmailTF", False),
                                      New SqlParameter("@EtcMemo", r(9).ToString)))
                    ' A key of 0 or less counts as a failed registration.
                    If intMemberKey > 0 Then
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

            ' The work log counts only the rows that were registered.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원 엑셀 등록(" & arrSuccess.Count & "건)", 0, 0, 0, 0, False)
            FUNC_MSGBOX.ShowMsg(arrSuccess.Count & "명의 회원 등록이 완료되었습니다." & IIf(arrFail.Count > 0, " (실패: " & arrFail.Count & "건)", "").ToString, MsgBoxStyle.Information)
            ' OK is returned even when every row failed, so the caller receives both lists.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' An error outside the per-row Try stops the run and the dialog stays open; rows
            ' handled before it remain in the two lists.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' Keeps the digits of a phone number: "010-1234 5678" gives "01012345678".
    Private Function fnDigits(strValue As String) As String
        ' Char.IsDigit decides which characters are kept; an empty input gives an empty string.
        Return New String(strValue.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function
End Class
