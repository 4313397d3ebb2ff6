' Adds or edits one timetable entry (name, bell type, chime time and weekday) under a time
' division. On load the bell-type and weekday combos are filled, and when a positive timetable key
' was passed, that entry's stored values are loaded into the controls. On OK the input is checked,
' then one insert procedure is called for both new and existing entries. A positive result closes
' the dialog with OK, and -1 reports a duplicate schedule.
Imports System.Data.SqlClient

Public Class frmTimeTableAdd
    Inherits frm00ShowDialog
    Dim intTimeDivKey As Integer = 0
    ''' <summary>
    ''' Zero means a new entry. A positive value switches both loading and the success message into
    ''' edit mode.
    ''' </summary>
    Dim intTimeTableKey As Integer = 0

    Sub New(TimeDivKey As Integer, Optional TimeTableKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intTimeDivKey = TimeDivKey
        intTimeTableKey = TimeTableKey
    End Sub

    Private Sub frmTimeTableAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboBellType(Me.cboBellTypeKey, "")

        ' Weekday codes run from 0 for Sunday to 6 for Saturday, the same values read back as
        ' WeekDate and sent on save.
        cboWeekDate.Items.Add(New RiverControl.RcCode("일요일", 0))
        cboWeekDate.Items.Add(New RiverControl.RcCode("월요일", 1))
        cboWeekDate.Items.Add(New RiverControl.RcCode("화요일", 2))
        cboWeekDate.Items.Add(New RiverControl.RcCode("수요일", 3))
        cboWeekDate.Items.Add(New RiverControl.RcCode("목요일", 4))
        cboWeekDate.Items.Add(New RiverControl.RcCode("금요일", 5))
        cboWeekDate.Items.Add(New RiverControl.RcCode("토요일", 6))
        cboWeekDate.SelectedIndex = 0

        ' Only an existing entry has stored values to load. A new entry keeps the defaults set
        ' above.
        If intTimeTableKey > 0 Then
            Call update_list()
        End If
    End Sub

    Private Sub update_list()
        Try

            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@TimeTableKey", intTimeTableKey))

            ' If several rows come back, each overwrites the controls, so the last row's values
            ' remain.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    Me.txtTimeTableName.Text = row.Item("TimeTableName").ToString
                    ' The stored key is converted to Integer and then to String before it selects
                    ' the combo item, so a value of 3 selects key "3".
                    Me.cboBellTypeKey.fnSetKey("") = CStr(CInt(row.Item("BellTypeKey")))

                    ' The date part of this value is ignored on save. Only its hour and minute are
                    ' used.
                    Me.dtpChimeTime.Value = CDate(row.Item("ChimeTime"))

                    Me.cboWeekDate.fnSetKey("") = CStr(CInt(row.Item("WeekDate")))


                Next
            End If

        Catch exd As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, exd)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Input is locked before checking. On failure btnOk_Click unlocks it, and on success its
        ' Finally block does.
        pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If Me.txtTimeTableName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("알림명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Me.txtTimeTableName.Focus()
            Return False
        ElseIf Me.cboBellTypeKey.Items.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("벨소리를 먼저 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The date is fixed to 2000-01-01 with zero seconds, so a picker value of 14:37:52 on
            ' any day is sent as 2000-01-01 14:37:00.
            Dim datChimeTime As New Date(2000, 1, 1, Me.dtpChimeTime.Value.Hour, Me.dtpChimeTime.Value.Minute, 0)

            Dim returnValue As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_INSERT",
                                                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                               New SqlParameter("@TimeTableKey", intTimeTableKey),
                                                               New SqlParameter("@TimeDivKey", intTimeDivKey),
                                                               New SqlParameter("@TimeTableName", Me.txtTimeTableName.Text),
                                                               New SqlParameter("@BellTypeKey", Me.cboBellTypeKey.fnGetSelectedKey),
                                                               New SqlParameter("@ChimeTime", datChimeTime),
                                                               New SqlParameter("@WeekDate", Me.cboWeekDate.fnGetSelectedKey)))
            ' Any other result, such as 0 or -2, leaves the dialog open without a message.
            If returnValue > 0 Then
                If intTimeTableKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "알림 시간 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("알림 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "알림 시간 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("알림 수정이 수정되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult ends the modal dialog and returns OK to the caller.
                Me.DialogResult = DialogResult.OK
            ElseIf returnValue = -1 Then
                FUNC_MSGBOX.ShowMsg("중복된 일정이 있습니다.", MsgBoxStyle.Exclamation)
            End If

        Catch exd As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, exd)
        Finally
            ' Controls are unlocked on every path that passed validation, including a duplicate
            ' result and an exception.
            pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
