' A dialog that records a span of time during which reservations are blocked, either for one room
' (type 0), for one user name (type 1), or with neither selected (type 2, confirmed first). On
' load it fills the room and user combos and presets the time pickers from business hours. The OK
' handler checks the date, the time order and the selection the current type needs, then passes
' six parameters to a stored procedure and reads its scalar result. The value of rsCloseType
' drives the combo enabling, the validation and which target parameter carries a real value.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmReserveCloseAdd

    Private Sub frmReserveCloseAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
        Me.rsCloseType.fnSet3rdText = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

        Call sbInitCombo()
    End Sub

    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboReserveRoom(Me.cboReserveRoom, "호실 선택")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(Me.cboReserveUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)

        ' Any configured hour above 0 is used; otherwise the current hour with minutes dropped, so
        ' 14:37 gives 14:00.
        If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START > 0 Then
            Me.dtpReserveTimeStart.Value = New Date(Now.Year, Now.Month, Now.Day, VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START, 0, 0)
        Else
            Me.dtpReserveTimeStart.Value = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, 0, 0)
        End If

        If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END > 0 Then
            Me.dtpReserveTimeEnd.Value = New Date(Now.Year, Now.Month, Now.Day, VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END, 0, 0)
        Else
            Me.dtpReserveTimeEnd.Value = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, 0, 0)
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Dim dtTimeStart As DateTime
        Dim dtTimeEnd As DateTime

        ' The string is implicitly converted back to a date at midnight, so only days before today
        ' are rejected and today itself passes.
        If Me.dtpReserveDate.Value < Now.ToString("yyyy-MM-dd") Then
            Call FUNC_MSGBOX.ShowMsg("과거 일자는 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' A date exactly one year from today or later is rejected.
        If Me.dtpReserveDate.Value >= Now.AddYears(1).ToString("yyyy-MM-dd") Then
            Call FUNC_MSGBOX.ShowMsg("너무 먼 미래 일자는 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The date comes from dtpReserveDate and only the hour and minute from the time pickers,
        ' with seconds zeroed, so both ends share one day and a span cannot cross midnight.
        dtTimeStart = New Date(Me.dtpReserveDate.Value.Year, Me.dtpReserveDate.Value.Month, Me.dtpReserveDate.Value.Day, Me.dtpReserveTimeStart.Value.Hour, Me.dtpReserveTimeStart.Value.Minute, 0)
        dtTimeEnd = New Date(Me.dtpReserveDate.Value.Year, Me.dtpReserveDate.Value.Month, Me.dtpReserveDate.Value.Day, Me.dtpReserveTimeEnd.Value.Hour, Me.dtpReserveTimeEnd.Value.Minute, 0)

        If dtTimeStart >= dtTimeEnd Then
            Call FUNC_MSGBOX.ShowMsg("종료시간이 시작시간보다 같거나 빠를 수 없습니다. 시간을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' A selected key of 0 is treated as no selection; type 2 needs no target and instead asks
        ' for confirmation.
        Select Case Me.rsCloseType.fnGetValue
            Case 0
                If Me.cboReserveRoom.fnGetSelectedKey = 0 Then
                    Call FUNC_MSGBOX.ShowMsg("예약 불가로 지정할 호실을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Case 1
                If Me.cboReserveUserName.fnGetSelectedKey = 0 Then
                    Call FUNC_MSGBOX.ShowMsg("예약 불가로 지정할 " & VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & "을(를) 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Case 2
                If FUNC_MSGBOX.ShowMsg("입력한 시간을 예약 불가한 시간으로 지정하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Exit Sub
        End Select

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim procCount As Integer
            Dim params(5) As SqlParameter
            params(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            ' The parameter for the target the type does not use gets 0 or an empty string, so the
            ' procedure always receives both.
            params(1) = New SqlParameter("@ReserveRoomKey", IIf(Me.rsCloseType.fnGetValue = 0, Me.cboReserveRoom.fnGetSelectedKey, 0))
            params(2) = New SqlParameter("@ReserveUserName", IIf(Me.rsCloseType.fnGetValue = 1, Me.cboReserveUserName.fnGetSelectedText, ""))
            params(3) = New SqlParameter("@CloseTimeStart", dtTimeStart)
            params(4) = New SqlParameter("@CloseTimeEnd", dtTimeEnd)
            params(5) = New SqlParameter("@CloseMemo", Me.txtEtcMemo.Text)

            ' A result above 0 means success and closes the dialog with OK; -1 means the block
            ' already exists; any other value shows a generic error.
            procCount = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_CLOSE_INSERT", params)

            If procCount > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "예약 불가 시간 등록", 0, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("예약 불가 시간이 등록되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK
            ElseIf procCount = -1 Then
                Call FUNC_MSGBOX.ShowMsg("이미 등록된 예약 불가 시간입니다.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success and on error, so the wait cursor never stays set.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same type values as btnOk_Click, enabling only the combo that type validates.
    ''' </summary>
    Private Sub rsCloseType_CheckedChanged() Handles rsCloseType.CheckedChanged
        Select Case Me.rsCloseType.fnGetValue
            Case 0
                Me.cboReserveRoom.Enabled = True
                Me.cboReserveUserName.Enabled = False
            Case 1
                Me.cboReserveRoom.Enabled = False
                Me.cboReserveUserName.Enabled = True
            Case 2
                Me.cboReserveRoom.Enabled = False
                Me.cboReserveUserName.Enabled = False
        End Select
    End Sub

End Class
