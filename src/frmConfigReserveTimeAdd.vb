' Dialog for adding or editing one of the logged-in user's reservation times. A caller edits an
' existing entry by setting intReserveTimeKey above zero before the form loads; load then fetches
' that row, fills the time picker and locks the weekday boxes. OK validates the form, then sends
' the key, the time and the seven day flags to a single stored procedure that serves both new and
' edited entries. On a positive result it writes a work log entry, shows a message and sets
' DialogResult.OK.
Imports System.Data.SqlClient
Public Class frmConfigReserveTimeAdd
    ''' <summary>
    ''' Zero means a new entry, and any positive value switches the form to edit mode.
    ''' </summary>
    Public Property intReserveTimeKey As Integer = 0

    Private Sub frmConfigReserveTimeAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Defaults to 10:00 today; only the hour and minute are used later, sent as "HH:mm".
        dtpReserveTime.Value = New Date(Now.Year, Now.Month, Now.Day, 10, 0, 0)

        If intReserveTimeKey > 0 Then
            UpdateList_Time()
        End If
    End Sub

    Private Sub UpdateList_Time()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_TIME_SELECT", _
                                           {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                          , New SqlParameter("@ReserveTimeKey", intReserveTimeKey)})

            If dt.Rows.Count > 0 Then
                ' If several rows come back, each one overwrites the picker, so the last row's
                ' time wins.
                For Each row As DataRow In dt.Rows
                    ' Splits the stored text on colons, so "09:30" gives hour 9 and minute 30 and
                    ' seconds become 0; text without a colon throws and is reported by the Catch
                    ' below.
                    dtpReserveTime.Value = New Date(Now.Year, Now.Month, Now.Day, row("ReserveTime").ToString.Split(":")(0), row("ReserveTime").ToString.Split(":")(1), 0)

                    '수정할거면 요일 바꾸면 안되니까 수정 못하게 막아야함
                    chkOutReserveSunTF.Enabled = False
                    chkOutReserveMonTF.Enabled = False
                    chkOutReserveTueTF.Enabled = False
                    chkOutReserveWedTF.Enabled = False
                    chkOutReserveThuTF.Enabled = False
                    chkOutReserveFriTF.Enabled = False
                    chkOutReserveSatTF.Enabled = False
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' These controls stay disabled even when validation passes; btnOk_Click re-enables them on
        ' both paths.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' The weekday check applies only to new entries, because in edit mode the boxes are
        ' locked.
        If intReserveTimeKey = 0 AndAlso chkOutReserveSunTF.Checked = False And chkOutReserveMonTF.Checked = False And chkOutReserveTueTF.Checked = False And chkOutReserveWedTF.Checked = False And chkOutReserveThuTF.Checked = False And chkOutReserveFriTF.Checked = False And chkOutReserveSatTF.Checked = False Then
            ShowMsg("시간이 적용될 요일을 하나 이상 선택해 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
        End If

        ' Only minutes on a 5-minute step pass: 10:07 gives 7 Mod 5 = 2 and is rejected, while
        ' 10:15 gives 0.
        If dtpReserveTime.Value.Minute Mod 5 <> 0 Then
            ShowMsg("예약 시간은 5분 단위(5분, 10분, 15분, ...)로 입력하여 주시기 바랍니다.", MsgBoxStyle.Information)
            fnFormValidCheck = False
            Exit Function
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A key of 0 adds an entry and a positive key edits one. The time is sent as 24-hour
            ' text, so 2:05 PM becomes "14:05", and locked boxes still send their current state.
            Dim intRes As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_TIME_INSERT", _
                                                              {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                             , New SqlParameter("@ReserveTimeKey", intReserveTimeKey) _
                                                             , New SqlParameter("@ReserveTime", dtpReserveTime.Value.ToString("HH:mm")) _
                                                             , New SqlParameter("@SunTF", chkOutReserveSunTF.Checked) _
                                                             , New SqlParameter("@MonTF", chkOutReserveMonTF.Checked) _
                                                             , New SqlParameter("@TueTF", chkOutReserveTueTF.Checked) _
                                                             , New SqlParameter("@WedTF", chkOutReserveWedTF.Checked) _
                                                             , New SqlParameter("@ThuTF", chkOutReserveThuTF.Checked) _
                                                             , New SqlParameter("@FriTF", chkOutReserveFriTF.Checked) _
                                                             , New SqlParameter("@SatTF", chkOutReserveSatTF.Checked)})

            ' Only a positive scalar counts as success; otherwise a generic error is shown and the
            ' dialog stays open.
            If intRes > 0 Then
                If intReserveTimeKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 예약 시간 등록(" + dtpReserveTime.Value.ToString("HH:mm") + ")", 0, 0, 0, 0, False)
                    ShowMsg("예약 시간이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    ' Edits use the same work type as inserts, but the log text leaves out the
                    ' time.
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 예약 시간 수정", 0, 0, 0, 0, False)
                    ShowMsg("예약 시간이 수정되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes a modal dialog and tells the caller it succeeded.
                Me.DialogResult = DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, failure and exception alike, undoing the lock set in
            ' fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
