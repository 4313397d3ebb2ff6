''' <summary>
''' Builds a repeating work/rest chime schedule for the time division key given to the constructor,
''' and inserts one row for each chime on each checked weekday through a stored procedure. On load
''' it fills the three bell-type combos and then turns on the live description. After that, every
''' input change re-runs sbTimeTableDesc, which works out the end time and writes a summary
''' sentence. btnOk_Click validates the inputs and then walks the same timeline as the description:
''' a start chime, then for each cycle an end chime after the run minutes and, except after the last
''' cycle, a restart chime after the rest minutes. intTimeDivKey and the load-complete flag are the
''' only state the methods share.
''' </summary>
Public Class frmTimeTableAddMulti
    '업무 종료 > 업무시간선택함 > 세팅된 선택시간을 더한 자동 계산 결과로 출력 
    '반복횟수에 따른 결과로 출력

    Private intTimeDivKey As Integer = 0
    ''' <summary>
    ''' Until Load finishes this stays False, so change events raised while the controls are being
    ''' set up do nothing in sbTimeTableDesc.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Public Sub New(ByVal TimeDivKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.             
        intTimeDivKey = TimeDivKey
    End Sub
    Private Sub frmTimeTableAddMulti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '---------------------------------------------------------------
        ' 벨소리 콤보박스 채우기
        FUNC_COMBO.fnSetAutoComboBellType(cboStartBellType, "")
        ' The run and rest combos are filled the same way, but only the start combo's item count
        ' is checked later.
        FUNC_COMBO.fnSetAutoComboBellType(cboRunBellType, "")
        FUNC_COMBO.fnSetAutoComboBellType(cboRestBellType, "")

        ' The flag must be set before the call, or sbTimeTableDesc would skip its work and the
        ' description box would stay empty until the first edit.
        FORM_LOAD_COMPLETE_TF = True
        sbTimeTableDesc()

    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before asking anything. On False they stay disabled and
    ''' btnOk_Click re-enables them. On True the Finally block in btnOk_Click re-enables them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty start combo is taken to mean no bell sounds exist yet, so the form stops before
        ' any insert.
        If cboStartBellType.Items.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("벨소리를 먼저 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        '저장/수정 유지보수질문
        If FUNC_MSGBOX.ShowMsg("이 패턴으로 일정을 생성하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            ' Answering No aborts without writing anything.
            Return False
        Else
            Return True
        End If


    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Restores the controls that fnFormValidCheck disabled, because that function returns
        ' without re-enabling them.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Dim int As Integer = 0

        Try

            Cursor = Cursors.WaitCursor

            Dim outDate As New DateTime

            ' Only the hour and minute matter. The fixed date and zeroed seconds give a clean base
            ' for minute arithmetic. Passing midnight moves the date to 2000-01-02, but the hour
            ' and minute still wrap correctly, so 23:30 plus 50 minutes gives 00:20.
            outDate = New DateTime(2000, 1, 1, dtpStartTime.Value.Hour, dtpStartTime.Value.Minute, 0)
            '------------------------------------------------------------------------------
            '시작
            If chkSunTF.Checked = True Then
                ' Weekday numbers run from 0 for Sunday to 6 for Saturday, the same order as .NET
                ' DayOfWeek.
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 0)
            End If
            If chkMonTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 1)
            End If
            If chkTueTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 2)
            End If
            If chkWedTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 3)
            End If
            If chkThuTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 4)
            End If
            If chkFriTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 5)
            End If
            If chkSatTF.Checked = True Then
                sbInsertTime("시작", cboStartBellType.fnGetSelectedKey, outDate, 6)
            End If

            ' The loop runs from 0 to the count inclusive, so it makes count+1 work blocks. With
            ' start 09:00, run 50, rest 10 and count 2, the chimes are 09:00, 09:50, 10:00, 10:50,
            ' 11:00 and 11:50.
            Dim dblLoopCount As Integer = Convert.ToInt32(nudLoopCount.Value)
            For int = 0 To dblLoopCount
                '------------------------------------------------------------------------------
                '마침
                outDate = outDate.AddMinutes(Convert.ToDouble(nudRunTime.Value))

                If chkSunTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 0)
                End If
                If chkMonTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 1)
                End If
                If chkTueTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 2)
                End If
                If chkWedTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 3)
                End If
                If chkThuTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 4)
                End If
                If chkFriTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 5)
                End If
                If chkSatTF.Checked = True Then
                    sbInsertTime("마침", cboRunBellType.fnGetSelectedKey, outDate, 6)
                End If


                ' No restart chime is written after the final work block or when the rest time is
                ' zero, so the schedule ends on an end chime. VB And evaluates both operands here,
                ' which is harmless because both are plain comparisons.
                If nudRestTime.Value > 0 And int < nudLoopCount.Value Then
                    '------------------------------------------------------------------------------
                    '시작
                    outDate = outDate.AddMinutes(Convert.ToDouble(nudRestTime.Value))

                    If chkSunTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 0)
                    End If
                    If chkMonTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 1)
                    End If
                    If chkTueTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 2)
                    End If
                    If chkWedTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 3)
                    End If
                    If chkThuTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 4)
                    End If
                    If chkFriTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 5)
                    End If
                    If chkSatTF.Checked = True Then
                        sbInsertTime("시작", cboRestBellType.fnGetSelectedKey, outDate, 6)
                    End If
                End If
            Next

            ' Setting DialogResult closes the dialog with OK. An exception inside sbInsertTime is
            ' handled there, so the loop keeps going and still reaches this line.
            Me.DialogResult = DialogResult.OK

        Catch ex As Exception

            ' Only errors raised outside sbInsertTime reach this handler. In that case
            ' DialogResult is not set and the form stays open.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub sbInsertTime(ByVal strTimeTableName As String,
                             ByVal intBellTypeKey As Integer,
                             ByVal dtpChimdTime As DateTime, ByVal intWeekDate As Integer)
        Try

            ' The Finally below resets the cursor to the default after every single insert,
            ' including in the middle of btnOk_Click's loop.
            Cursor = Cursors.WaitCursor
            '---------------------------------------------------------------------------------
            '전송 파라메타 설정
            Dim arrParam As SqlClient.SqlParameter() = {
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@TimeTableKey", 0),
                New SqlClient.SqlParameter("@TimeDivKey", intTimeDivKey),
                New SqlClient.SqlParameter("@TimeTableName", strTimeTableName),
                New SqlClient.SqlParameter("@BellTypeKey", intBellTypeKey),
                New SqlClient.SqlParameter("@ChimeTime", dtpChimdTime),
                New SqlClient.SqlParameter("@WeekDate", intWeekDate)
            }

            '---------------------------------------------------------------------------------
            '키 값 리턴받아서 저장
            Dim intResultKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_INSERT", arrParam)

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally

            Cursor = Cursors.Default

        End Try

    End Sub

#Region " [ Time Table description ] "
    ''' <summary>
    ''' This handler and the ones below for the other inputs all rebuild the description, so the
    ''' text always matches the current inputs.
    ''' </summary>
    Private Sub dtpStartTime_ValueChanged(sender As Object, e As EventArgs) Handles dtpStartTime.ValueChanged
        sbTimeTableDesc()
    End Sub

    Private Sub nudRunTime_ValueChanged(sender As Object, e As EventArgs) Handles nudRunTime.ValueChanged
        sbTimeTableDesc()
    End Sub

    Private Sub nudRestTime_ValueChanged(sender As Object, e As EventArgs) Handles nudRestTime.ValueChanged
        sbTimeTableDesc()
    End Sub

    Private Sub nudLoopCount_ValueChanged(sender As Object, e As EventArgs) Handles nudLoopCount.ValueChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkSunTF_CheckedChanged() Handles chkSunTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkMonTF_CheckedChanged() Handles chkMonTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkTueTF_CheckedChanged() Handles chkTueTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkWedTF_CheckedChanged() Handles chkWedTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkThuTF_CheckedChanged() Handles chkThuTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkFriTF_CheckedChanged() Handles chkFriTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    Private Sub chkSatTF_CheckedChanged() Handles chkSatTF.CheckedChanged
        sbTimeTableDesc()
    End Sub

    ''' <summary>
    ''' Recomputes the end time with the same loop shape as btnOk_Click, so the sentence shows the
    ''' time of the last end chime.
    ''' </summary>
    Private Sub sbTimeTableDesc()
        If FORM_LOAD_COMPLETE_TF = True Then

            Dim strTxt As String = ""
            Dim strTxtDateName As String = ""
            ' The full picker value is used here, while btnOk_Click drops the seconds, so the two
            ' agree only to the minute.
            Dim chimdTime As DateTime = dtpStartTime.Value

            For int As Integer = 0 To Convert.ToInt32(nudLoopCount.Value)

                chimdTime = chimdTime.AddMinutes(Convert.ToDouble(nudRunTime.Value))
                ' Adding the rest after every block except the last matches the inserted schedule.
                ' With a zero rest time the addition changes nothing.
                If int < nudLoopCount.Value Then
                    chimdTime = chimdTime.AddMinutes(Convert.ToDouble(nudRestTime.Value))
                End If
            Next

            ' The format strings hold Korean literal text around HH and mm, so the output reads
            ' as, for example, "09시 00분".
            strTxt = dtpStartTime.Value.ToString("HH시 mm분") & _
                "부터 " & nudRunTime.Value & "분간 업무를 하고, " & _
                nudRestTime.Value & "분 휴식을 취합니다. 이 패턴을 하루 " & nudLoopCount.Value & "회 반복하여, " & chimdTime.ToString("HH시 mm분에 일정이 종료됩니다. ")

            strTxtDateName = ""
            If chkSunTF.Checked = True Then strTxtDateName += "일, "
            If chkMonTF.Checked = True Then strTxtDateName += "월, "
            If chkTueTF.Checked = True Then strTxtDateName += "화, "
            If chkWedTF.Checked = True Then strTxtDateName += "수, "
            If chkThuTF.Checked = True Then strTxtDateName += "목, "
            If chkFriTF.Checked = True Then strTxtDateName += "금, "
            If chkSatTF.Checked = True Then strTxtDateName += "토, "

            ' Trim removes the trailing space and TrimEnd removes the last comma, so "월, 수, "
            ' becomes "월, 수". With no day checked the result is empty, which selects the prompt
            ' branch below.
            strTxtDateName = strTxtDateName.Trim.TrimEnd(","c)

            If strTxtDateName.Length > 0 Then
                strTxt += "이러한 일정은 " + strTxtDateName + "요일에 적용됩니다."
            Else
                strTxt += "이 일정을 적용할 요일을 선택하여 주세요."
            End If

            txtTimeTableDesc.Text = strTxt
        End If


    End Sub

#End Region



End Class
