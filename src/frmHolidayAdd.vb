' A dialog that adds or edits one holiday for the logged-in user. With a key of 0 it adds; with a
' positive key, Load reads that record through CS_USER_HOLIDAY_SELECT and fills the controls. OK
' runs the validation, then saves through CS_USER_HOLIDAY_INSERT with the same key, logs a work
' entry and closes with DialogResult.OK when the returned scalar is positive. The rsHoliDiv option
' marks a single-day holiday: it disables the end picker, and the end date is overwritten with the
' start date before saving.
Imports System.Data.SqlClient

Public Class frmHolidayAdd
    ''' <summary>
    ''' Zero means add. A positive value is the record to edit and is sent to both procedures.
    ''' </summary>
    Private intHoliKey As Integer = 0
    ''' <summary>
    ''' 휴무일 등록
    ''' </summary>
    ''' <param name="HoliKey"></param>
    Public Sub New(Optional HoliKey As Integer = 0)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intHoliKey = HoliKey
    End Sub

    Private Sub frmHolidayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only edit mode loads stored values; add mode keeps the designer defaults.
        If intHoliKey > 0 Then update_holiday()
    End Sub

    Private Sub update_holiday()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_HOLIDAY_SELECT", {
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@HoliKey", intHoliKey)
            })

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the controls end up showing the last one.
                For Each dtRow As DataRow In dt.Rows
                    txtHoliName.Text = dtRow("HoliName").ToString

                    ' Start and end on the same calendar day count as single-day, so DateDiff
                    ' gives 0 and the option is checked, which also disables the end picker
                    ' through CheckedChanged.
                    If DateDiff(DateInterval.Day, CDate(dtRow("HoliDate")), CDate(dtRow("HoliEndDate"))) = 0 Then
                        rsHoliDiv.Checked = True
                    Else
                        rsHoliDiv.Checked = False
                    End If

                    dtpHoliDate.Value = CDate(dtRow("HoliDate"))
                    dtpHoliEndDate.Value = CDate(dtRow("HoliEndDate"))
                    chkHoliNotifyTF.Checked = CBool(dtRow("HoliNotifyTF"))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled before the checks, so the caller must re-enable them on every
        ' outcome; btnOk_Click does this both on failure and in Finally.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtHoliName.Text.Length = 0 Then
            ShowMsg("휴무일명을 입력하여 주세요.", vbExclamation)
            txtHoliName.Focus()
            Return False
        End If


        ' The range checks apply only to multi-day holidays, because a single-day end date is
        ' replaced on save.
        If Not rsHoliDiv.Checked Then
            If dtpHoliDate.Value > dtpHoliEndDate.Value Then
                ShowMsg("휴무시작이 종료보다 미래일 수 없습니다.", vbExclamation)
                dtpHoliDate.Focus()
                Return False
            End If

            ' For example, a start on Jan 1 plus 30 days is Jan 31, so an end on Jan 31 passes and
            ' an end on Feb 1 fails.
            If dtpHoliDate.Value.AddDays(30) < dtpHoliEndDate.Value Then
                ShowMsg("휴무기간은 최대 30일까지 지정할 수 있습니다.", vbExclamation)
                dtpHoliDate.Focus()
                Return False
            End If
        End If


        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            If rsHoliDiv.Checked Then
                ' This collapses the range to one day; the dates are then sent as yyyy-MM-dd
                ' strings.
                dtpHoliEndDate.Value = dtpHoliDate.Value
            End If

            ' 휴무일 등록 및 수정
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_HOLIDAY_INSERT", {
                                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@HoliKey", intHoliKey),
                                      New SqlParameter("@HoliName", txtHoliName.Text),
                                      New SqlParameter("@HoliDate", dtpHoliDate.Value.ToString("yyyy-MM-dd")),
                                      New SqlParameter("@HoliEndDate", dtpHoliEndDate.Value.ToString("yyyy-MM-dd")),
                                      New SqlParameter("@HoliNotifyTF", chkHoliNotifyTF.Checked)
                                  })) > 0 Then
                ' A positive scalar means the save succeeded. A key of 0 picks the add wording for
                ' the work log and the message.
                If intHoliKey = 0 Then
                    ' 휴무일 등록
                    fnAddWorking(WORK_INSERT, "[설정] 휴무일 등록(" & txtHoliName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("휴무일이 등록되었습니다.", vbInformation)
                Else
                    ' 휴무일 수정
                    fnAddWorking(WORK_UPDATE, "[설정] 휴무일 수정(" & txtHoliName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("휴무일이 변경되었습니다.", vbInformation)
                End If

                Me.DialogResult = DialogResult.OK
            Else
                ' On a non-positive result the dialog stays open and DialogResult is left unset.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This also runs after a successful save, undoing the lock set by fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub rsHoliDiv_CheckedChanged() Handles rsHoliDiv.CheckedChanged
        dtpHoliEndDate.Enabled = Not rsHoliDiv.Checked
    End Sub
End Class
