' Dialog that creates or edits a calendar plan, or a series of repeated plans, through stored
' procedures. On load it builds the notification choices, then either reads the existing plan by
' key or prepares a new plan on the seed day with the user's memo template and last-used
' notification settings. Every write goes through fnSave, which sends all form fields and adopts
' the returned key, so the form switches from insert to update after its first successful save.
' Toggling the all-day box rebuilds the notification list and resets its default, so loaders set
' DayAllTF before NotifyTime.
Imports RiverControl

Public Class frmPlanAdd
#Region "DEFINE"
    Private intPlanKey As Integer = 0           '일정관리키
    ''' <summary>
    ''' Zero means the plan belongs to no repeat group; btnOk asks how to apply an edit to the group
    ''' only when this and intPlanKey are both above zero.
    ''' </summary>
    Private intPlanGroupKey As Integer = 0           '일정관리그룹키
    Private dtpSeedDate As DateTime = Now       '달력에서 클릭시 선택된 날짜
    Private strSeedDate As String = ""
    ''' <summary>
    ''' Colour code 0 to 4, kept in step with the colour buttons by Color_CheckedChanged and sent as
    ''' PlanBackColor.
    ''' </summary>
    Private intPlanColor As Integer = 0
    ''' <summary>
    ''' Set once at load, so a plan first saved by the member button, which gives intPlanKey a
    ''' value, is still reported as a registration by btnOk.
    ''' </summary>
    Private blnNewPlan As Boolean = False       '신규 일정 여부

#End Region '---------------------------------------------------------------------------------------------------'DEFINE

#Region "INIT"
    ''' <summary>
    ''' Created once at load and reused; btnPlanMemberSelector_Click hands it the current key before
    ''' each display.
    ''' </summary>
    Private fMember As frmPlanMemberSelector

    ''' <summary>
    ''' Entry point for a new plan on a clicked day; intPlanKey stays 0, so Load takes the new-plan
    ''' path.
    ''' </summary>
    Public Sub New(SeedDate As Date)
        InitializeComponent()

        dtpSeedDate = SeedDate
    End Sub

    ''' <summary>
    ''' Edit entry point. A SeedDate that parses as a date replaces the stored date and time after
    ''' loading; for a new plan (PlanKey 0) it is the plan's day.
    ''' </summary>
    Public Sub New(PlanKey As Integer, Optional SeedDate As String = "")
        InitializeComponent()

        intPlanKey = PlanKey
        strSeedDate = SeedDate
        ' A SeedDate that does not parse leaves dtpSeedDate at the time the form was created.
        If IsDate(SeedDate) Then dtpSeedDate = CDate(SeedDate)
    End Sub

    Private Sub frmPrivateMemoAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The combo must be filled before any loader calls fnSetKey on it.
        Call UpdateInfo_Combo()                        '콤보박스 업데이트

        ' In test mode notifications and SMS recharge are switched off.
        If VARS_LOGIN_TEST_MODE_TF Then
            Me.cboNotifyTime.Enabled = False
            btnSmsRecharge.Enabled = False
        End If

        ' The selector receives the key as it stands at load, which is 0 for a new plan; the
        ' member button passes the saved key later.
        fMember = New frmPlanMemberSelector(intPlanKey)
        blnNewPlan = (intPlanKey = 0)

        If intPlanKey > 0 Then
            Call UpdateList_Plan() '정보가져오기
        Else
            dtpPlanDate.Value = dtpSeedDate
            ' Uses the seed day with the current hour on the hour, so opening at 09:47 proposes
            ' 09:00.
            dtpPlanTime.Value = New DateTime(dtpSeedDate.Year, dtpSeedDate.Month, dtpSeedDate.Day, Now.Hour, 0, 0)
            Call UpdateList_Recent() '정보가져오기
        End If
    End Sub

    Private Sub UpdateList_Plan()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' DT is reused by each query in this form and replaced here.
            DT = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@PlanKey", intPlanKey))

            ' The loop copies every returned row into the controls, so with several rows the last
            ' one wins.
            If DT.Rows.Count > 0 Then
                For Each dr As DataRow In DT.Rows
                    intPlanGroupKey = dr("PlanGroupKey")
                    dtpPlanDate.Value = dr("PlanDate")
                    dtpPlanTime.Value = dr("PlanDate")
                    ' Setting this may raise CheckedChanged, which rebuilds cboNotifyTime and
                    ' resets its key, so it has to come before the NotifyTime line below.
                    chkDayAllTF.Checked = dr("DayAllTF")
                    txtPlanTitle.Text = dr("PlanTitle").ToString()
                    txtPlanPlace.Text = dr("PlanPlace").ToString()
                    ' Stripping CR and then turning each LF into CRLF makes both LF-only and CRLF
                    ' text show line breaks in the TextBox, for example "a" LF "b" and "a" CR LF
                    ' "b" both become "a" CR LF "b".
                    txtPlanMemo.Text = dr("PlanMemo").ToString().Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' A value outside 0 to 4 checks no button and leaves intPlanColor as it was.
                    Select Case CInt(dr("PlanBackColor"))
                        Case 0
                            btnMemoColorW.Checked = True
                        Case 1
                            btnMemoColorY.Checked = True
                        Case 2
                            btnMemoColorG.Checked = True
                        Case 3
                            btnMemoColorR.Checked = True
                        Case 4
                            btnMemoColorB.Checked = True
                    End Select

                    Me.cboNotifyTime.fnSetKey("") = dr("NotifyTime")
                    chkNotifySmsTF.Checked = dr("NotifySmsTF")
                    chkNotifyPcTF.Checked = dr("NotifyPcTF")
                    chkNotifyAppTF.Checked = dr("NotifyAppTF")
                    txtPlanMember.Text = dr("PlanMember").ToString()
                    chkImportantTF.Checked = dr("ImportantTF")
                    chkCompleteTF.Checked = dr("CompleteTF")
                    chkShareTF.Checked = dr("ShareTF")

                    ' A seed string given with an existing key moves the loaded plan to that date
                    ' and time on screen; it is stored only when the user saves.
                    If strSeedDate.Length > 0 AndAlso IsDate(strSeedDate) Then
                        dtpPlanDate.Value = strSeedDate
                        dtpPlanTime.Value = strSeedDate
                    End If

                    ' Repeating applies only to new plans, so the repeat button is hidden when
                    ' editing.
                    btnSaveLoop.Enabled = False
                    btnSaveLoop.Visible = False
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_Recent()
        Try
            Me.Cursor = Cursors.WaitCursor

            DT = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_TEMPLATE_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If DT.Rows.Count > 0 Then
                ' Only the last template row remains in the memo.
                For Each dr As DataRow In DT.Rows
                    txtPlanMemo.Text = dr("PlanTemplate").ToString
                Next
            End If

            DT = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT_LAST",
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY))

            If DT.Rows.Count > 0 Then
                For Each dr As DataRow In DT.Rows
                    ' Set before NotifyTime for the same reason as in UpdateList_Plan, since the
                    ' CheckedChanged rebuild would otherwise overwrite the restored choice.
                    chkDayAllTF.Checked = dr("DayAllTF")
                    Me.cboNotifyTime.fnSetKey("") = dr("NotifyTime")
                    chkNotifySmsTF.Checked = dr("NotifySmsTF")
                    chkNotifyPcTF.Checked = dr("NotifyPcTF")
                    chkNotifyAppTF.Checked = dr("NotifyAppTF")
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Offers same-day and previous-day fixed hours for all-day plans and minutes or hours before
    ''' the start otherwise, then picks a default: key 2, previous day 12:00, or key 13, one hour
    ''' before.
    ''' </summary>
    Private Sub UpdateInfo_Combo()
        cboNotifyTime.Items.Clear()
        cboNotifyTime.Items.Add(New RcCode("알림 없음", 0))
        If chkDayAllTF.Checked Then
            cboNotifyTime.Items.Add(New RcCode("당일 14시", 5))
            cboNotifyTime.Items.Add(New RcCode("당일 12시", 1))
            cboNotifyTime.Items.Add(New RcCode("당일 10시", 3))
            cboNotifyTime.Items.Add(New RcCode("전일 14시", 6))
            cboNotifyTime.Items.Add(New RcCode("전일 12시", 2))
            cboNotifyTime.Items.Add(New RcCode("전일 10시", 4))
            Me.cboNotifyTime.fnSetKey("") = 2
        Else
            cboNotifyTime.Items.Add(New RcCode("10분 전", 11))
            cboNotifyTime.Items.Add(New RcCode("30분 전", 12))
            cboNotifyTime.Items.Add(New RcCode("1시간 전", 13))
            cboNotifyTime.Items.Add(New RcCode("2시간 전", 14))
            cboNotifyTime.Items.Add(New RcCode("6시간 전", 15))
            cboNotifyTime.Items.Add(New RcCode("하루 전", 16))
            Me.cboNotifyTime.fnSetKey("") = 13
        End If
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons before checking, so each caller must re-enable them, which
    ''' both button handlers do on failure and in their Finally blocks.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' The title is the only required field; an empty title keeps the dialog open with focus on
        ' it.
        If txtPlanTitle.Text.Length = 0 Then
            ShowMsg("일정 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtPlanTitle.Focus()
            Return False
        End If

        Return True
    End Function
#End Region '---------------------------------------------------------------------------------------------------'INIT

#Region "EVENTS"

    Private Sub btnSaveLoop_Click(sender As Object, e As EventArgs) Handles btnSaveLoop.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            ' The loop dialog starts from the chosen plan date so its dates are built around it.
            Dim fLoop As frmPlanLoopSet = New frmPlanLoopSet
            fLoop.dtpSeedDate = dtpPlanDate.Value

            If fLoop.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' A new group key is requested so that the first plan and every repeated copy
                ' share it.
                intPlanGroupKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT_GROUPKEY",
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                ' The first save stores the plan on its own date; if it fails, nothing else is
                ' saved.
                If Not fnSave() Then Exit Sub '저장하기

                ' Resetting the key after each save makes the next fnSave insert a new row rather
                ' than update the one just written.
                intPlanKey = 0 '추가모드로 변경

                For Each dtpDate As Date In fLoop.fnGetDateList()
                    ' Only the date changes per copy; the time from dtpPlanTime and every other
                    ' field stay the same, so each repeat starts at the same hour.
                    dtpPlanDate.Value = dtpDate
                    ' A failure partway leaves the copies saved so far in place, and the dialog
                    ' stays open.
                    If Not fnSave() Then Exit Sub '저장하기
                    intPlanKey = 0 '추가모드로 변경
                Next

                Call fnAddWorking(WORK_INSERT, "반복 일정 등록", 0, 0, 0, 0, False)
                ShowMsg("일정 등록이 완료되었습니다.", MsgBoxStyle.Information)

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Dim intGroupModifyType As Integer = 0
            ' For a plan in a repeat group, the option dialog's choice is passed as
            ' GroupModifyType; cancelling it aborts without saving, and Finally still re-enables
            ' the controls.
            If intPlanKey > 0 And intPlanGroupKey > 0 Then
                Dim fOption As frmPlanLoopModifyOption = New frmPlanLoopModifyOption

                If fOption.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    intGroupModifyType = fOption.intSelectType '그룹수정 타입 적용
                Else
                    Exit Sub
                End If
            End If

            ' Computed before fnSave, because a successful save sets intPlanKey above zero.
            Dim blnInsertMode As Boolean = (intPlanKey = 0) OrElse blnNewPlan
            If fnSave(intGroupModifyType) Then
                If blnInsertMode Then
                    Call fnAddWorking(WORK_INSERT, "일정 등록", 0, 0, 0, 0, False)
                    ShowMsg("일정 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    Call fnAddWorking(WORK_UPDATE, "일정 수정", 0, 0, 0, 0, False)
                    ShowMsg("일정 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes the form through one procedure that both inserts, when intPlanKey is 0, and updates,
    ''' and returns the plan's key. A positive key is kept in intPlanKey and gives True; zero or
    ''' less shows a message, and an exception is reported, both giving False. The cursor is left
    ''' waiting, so callers restore it.
    ''' </summary>
    Private Function fnSave(Optional intGroupModifyType As Integer = 0) As Boolean
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The day comes from dtpPlanDate and the hour and minute from dtpPlanTime, with
            ' seconds set to 0, so a time picker at 14:30:45 stores 14:30:00 on the picked day.
            Dim dtpRegister As DateTime = New DateTime(dtpPlanDate.Value.Year, dtpPlanDate.Value.Month, dtpPlanDate.Value.Day,
                                                       dtpPlanTime.Value.Hour, dtpPlanTime.Value.Minute, 0)
            Dim Ret_PlanKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_INSERT",
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@PlanKey", intPlanKey),
                New SqlClient.SqlParameter("@PlanGroupKey", intPlanGroupKey),
                New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                New SqlClient.SqlParameter("@PlanDate", dtpRegister),
                New SqlClient.SqlParameter("@DayAllTF", chkDayAllTF.Checked),
                 New SqlClient.SqlParameter("@PlanTitle", txtPlanTitle.Text),
                New SqlClient.SqlParameter("@PlanPlace", txtPlanPlace.Text),
                New SqlClient.SqlParameter("@PlanBackColor", intPlanColor),
                New SqlClient.SqlParameter("@PlanMemo", txtPlanMemo.Text),
                New SqlClient.SqlParameter("@PlanMember", txtPlanMember.Text),
                New SqlClient.SqlParameter("@NotifyTime", cboNotifyTime.fnGetSelectedKey()),
                New SqlClient.SqlParameter("@NotifySmsTF", chkNotifySmsTF.Checked),
                New SqlClient.SqlParameter("@NotifyPcTF", chkNotifyPcTF.Checked),
                New SqlClient.SqlParameter("@NotifyAppTF", chkNotifyAppTF.Checked),
                New SqlClient.SqlParameter("@ImportantTF", chkImportantTF.Checked),
                New SqlClient.SqlParameter("@NotifyMember", 0),
                New SqlClient.SqlParameter("@NotifySender", ""),
                New SqlClient.SqlParameter("@CompleteTF", chkCompleteTF.Checked),
                New SqlClient.SqlParameter("@ShareTF", chkShareTF.Checked),
                New SqlClient.SqlParameter("@GroupModifyType", intGroupModifyType))

            If Ret_PlanKey > 0 Then
                intPlanKey = Ret_PlanKey
                Return True
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' The plan is saved first so the member selector works on a stored key; this path skips the
    ''' title check, so a failed save simply stops here.
    ''' </summary>
    Private Sub btnPlanMemberSelector_Click(sender As Object, e As EventArgs) Handles btnPlanMemberSelector.Click
        Try
            If fnSave() Then
                fMember.fnSetPlanKey(intPlanKey)
                fMember.ShowDialog()

                ' The member text is filled from the selector only when the box is empty, so text
                ' the user typed is kept.
                If txtPlanMember.Text.Length = 0 Then txtPlanMember.Text = fMember.fnGetPlanMember()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The buttons share one handler: each checked one sets intPlanColor and gets a thicker dark
    ''' border, each unchecked one gets a thin light border, and if several are checked the last one
    ''' in W, Y, G, R, B order sets the colour.
    ''' </summary>
    Private Sub Color_CheckedChanged(sender As Object, e As EventArgs) Handles btnMemoColorY.CheckedChanged, btnMemoColorW.CheckedChanged,
        btnMemoColorR.CheckedChanged, btnMemoColorG.CheckedChanged, btnMemoColorB.CheckedChanged
        If btnMemoColorW.Checked Then
            intPlanColor = 0
            btnMemoColorW.FlatAppearance.BorderSize = 2
            btnMemoColorW.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorW.FlatAppearance.BorderSize = 1
            btnMemoColorW.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorY.Checked Then
            intPlanColor = 1
            btnMemoColorY.FlatAppearance.BorderSize = 2
            btnMemoColorY.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorY.FlatAppearance.BorderSize = 1
            btnMemoColorY.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorG.Checked Then
            intPlanColor = 2
            btnMemoColorG.FlatAppearance.BorderSize = 2
            btnMemoColorG.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorG.FlatAppearance.BorderSize = 1
            btnMemoColorG.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorR.Checked Then
            intPlanColor = 3
            btnMemoColorR.FlatAppearance.BorderSize = 2
            btnMemoColorR.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorR.FlatAppearance.BorderSize = 1
            btnMemoColorR.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorB.Checked Then
            intPlanColor = 4
            btnMemoColorB.FlatAppearance.BorderSize = 2
            btnMemoColorB.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorB.FlatAppearance.BorderSize = 1
            btnMemoColorB.FlatAppearance.BorderColor = Color.Silver
        End If
    End Sub

    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        ' Checked again here as well as disabling the button at load.
        If VARS_LOGIN_TEST_MODE_TF = False Then
            Call sbSmsPayReq(0, "")
        End If
    End Sub

    Private Sub txtPlanMemo_TextChanged(sender As Object, e As EventArgs) Handles txtPlanMemo.TextChanged
        Call sbContentsLengthCal()
    End Sub
#End Region '---------------------------------------------------------------------------------------------------'EVENTS

#Region "SUB"

    Private Sub sbContentsLengthCal()
        Try
            ' Counts bytes in the platform default encoding, not characters, so the label reflects
            ' the encoded size of multibyte text.
            Dim intByteCount As Integer = System.Text.Encoding.Default.GetByteCount(txtPlanMemo.Text)

            ' Only the label changes, for example 1234 bytes shows as 1,234 / 2,000Bytes.
            txtPlanTextLength.Text = RiverControl.RcUserLib.fnFormatComma(intByteCount) & " / 2,000" & "Bytes"
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkDayAllTF_CheckedChanged() Handles chkDayAllTF.CheckedChanged
        Call sbDayAllCheckChange()
    End Sub

    Private Sub sbDayAllCheckChange()
        Call UpdateInfo_Combo()
        ' An all-day plan ignores the time of day in the picker, but fnSave still reads its hour
        ' and minute.
        dtpPlanTime.Enabled = Not chkDayAllTF.Checked
    End Sub
#End Region '---------------------------------------------------------------------------------------------------'SUB

End Class
