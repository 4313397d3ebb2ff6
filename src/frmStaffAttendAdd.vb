''' <summary>
''' Dialog for adding or editing one staff member's attendance entry (check-in or check-out), with
''' an optional three-question COVID-19 questionnaire. On load it fills the staff code, department
''' and name boxes for the given login key. When a nonzero attendance key was passed, it also fills
''' the rest of the form from the stored record. Saving runs fnFormValidCheck, takes the timestamp
''' from either the two pickers or the current time, and sends every field to one stored procedure
''' that serves both insert and update, told apart by the attendance key (0 for a new entry). Click
''' handlers keep each Yes/No pair mutually exclusive, and the questionnaire checkbox shows its
''' panel and resizes the form.
''' </summary>
Public Class frmStaffAttendAdd
    Inherits RenriLia.frm00ShowDialog

#Region "전역변수 선언"
    Dim intLoginKey As Integer = 0
    ''' <summary>
    ''' Zero means a new entry; any positive value makes Load fetch that record and makes the save
    ''' report an update instead of a registration.
    ''' </summary>
    Dim intAttendKey As Integer = 0
    ''' <summary>
    ''' Set to True only after the staff details have loaded and before an existing attendance
    ''' record is read.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

#End Region

#Region "최초 시작"

    Public Sub New(ByVal LoginKey As Integer, Optional ByVal AttendKey As Integer = 0)
        Me.InitializeComponent()
        intLoginKey = LoginKey '로그인 키
        intAttendKey = AttendKey '근태 키
    End Sub

    Private Sub frmMemberAttendAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Staff details load first; the attendance record is read only for a positive key, so a
        ' new entry keeps the designer defaults.
        Call update_staff()

        FORM_LOAD_COMPLETE_TF = True

        If intAttendKey > 0 Then Call update_attend()
    End Sub

#End Region

#Region "회원 정보 불러오기"

    Private Sub update_staff()

        Try

            Me.Cursor = Cursors.WaitCursor

            '회원 정보 불러오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL", New System.Data.SqlClient.SqlParameter() {
                                           New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New System.Data.SqlClient.SqlParameter("@LoginKey", intLoginKey)
                                           })

            ' If several rows come back, each overwrites the text boxes, so the last row's values
            ' remain.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    txtStaffCode.Text = r("StaffCode").ToString() '회원 코드
                    ' Trim drops the joining space when one part is empty, e.g. group "A" with an
                    ' empty grade gives "A" rather than "A ".
                    txtLoginGroupName.Text = (r("LoginGroupName").ToString() + " " + r("LoginGradeName").ToString()).Trim() '부서
                    txtLoginName.Text = (r("LoginName").ToString() + " " + r("LoginPositionName").ToString()).Trim() '이름
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "근태 자세한 정보 불러오기"

    Private Sub update_attend()

        Try

            Me.Cursor = Cursors.WaitCursor

            '근태 자세한 정보 불러오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTEND_SELECT", New System.Data.SqlClient.SqlParameter() {
                                           New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New System.Data.SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                           New System.Data.SqlClient.SqlParameter("@AttendKey", intAttendKey)
                                           })

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' Both pickers get the same stored timestamp; at save only the date part of
                    ' the first and the hour and minute of the second are read back.
                    dtpAttendDate.Value = CDate(r("AttendDate")) '출입 일시
                    dtpAttendTime.Value = CDate(r("AttendDate")) '출입 일시

                    chkLateEarlyTF.Checked = CBool(r("LateEarlyTF")) '지각, 조퇴

                    ' AttendType 0 is check-in and checks the radio button; any other value leaves
                    ' it unchecked, which the save sends back as 1.
                    If CInt(r("AttendType")) = 0 Then '출근
                        rdoAttendType.Checked = True
                    Else '퇴근
                        rdoAttendType.Checked = False
                    End If

                    txtBodyTemp.SetMoneyValue = CStr(r("BodyTemp")) '체온

                    chkCovid19CheckTF.Checked = CBool(r("Covid19CheckTF")) '코로나19 문진 작성

                    ' The answer pairs are filled only when the questionnaire was recorded, so
                    ' otherwise they keep their default state.
                    If CBool(r("Covid19CheckTF")) Then
                        chkAsk1Yes.Checked = CBool(r("Ask1"))
                        chkAsk1No.Checked = Not CBool(r("Ask1"))
                        chkAsk2Yes.Checked = CBool(r("Ask2"))
                        chkAsk2No.Checked = Not CBool(r("Ask2"))
                        chkAsk3Yes.Checked = CBool(r("Ask3"))
                        chkAsk3No.Checked = Not CBool(r("Ask3"))
                    End If

                    txtAttendResult.Text = CStr(r("AttendResult")) '메모

                    ' Turning off the use-current-time option keeps the loaded timestamp on save
                    ' instead of replacing it with Now. Its CheckedChanged handler also re-enables
                    ' the pickers if the state changes.
                    rsTimeDiv.Checked = False '출입 일시 설정 방식 - 현재시간 무시하도록 처리
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "입력 폼에 대한 Validation Check"

    ''' <summary>
    ''' Disables the panel and both buttons before checking. On a False return they stay disabled,
    ''' and btnOk_Click re-enables them. On True they are re-enabled in btnOk_Click's Finally block.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False '폼 비활성화
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Answers are required only when the questionnaire box is checked; each of the three pairs
        ' must have Yes or No chosen.
        If chkCovid19CheckTF.Checked = True Then '코로나19 문진 작성시

            If (chkAsk1Yes.Checked = False And chkAsk1No.Checked = False) Then
                Call FUNC_MSGBOX.ShowMsg("1번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If
            If (chkAsk2Yes.Checked = False And chkAsk2No.Checked = False) Then
                Call FUNC_MSGBOX.ShowMsg("2번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If
            If (chkAsk3Yes.Checked = False And chkAsk3No.Checked = False) Then
                Call FUNC_MSGBOX.ShowMsg("3번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' Any single Yes answer triggers a warning with a Yes/No prompt; choosing No returns
            ' False and nothing is saved.
            If (chkAsk1Yes.Checked = True Or chkAsk2Yes.Checked = True Or chkAsk3Yes.Checked = True) Then
                Dim result = FUNC_MSGBOX.ShowMsg("발열 또는 호흡기 증상이 있을 경우 코로나바이러스감염증-19 감염이 의심될 수 있습니다. 가까운 선별진료소 검진을 권장합니다." + vbCrLf +
                                                      "그래도, 출입 등록을 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If result = DialogResult.No Then
                    Return False
                End If
            End If

        End If

        Return True

    End Function

#End Region

#Region "근태 정보 입력"

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True '폼 활성화
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Joins the date from dtpAttendDate with the hour and minute from dtpAttendTime and
            ' forces seconds to 0, e.g. a time picker showing 08:47:30 yields that day at
            ' 08:47:00.
            Dim intAttendTimeFlag = New DateTime(dtpAttendDate.Value.Year, dtpAttendDate.Value.Month, dtpAttendDate.Value.Day, dtpAttendTime.Value.Hour, dtpAttendTime.Value.Minute, 0)

            ' With the current-time option on, the picker values are ignored entirely and the
            ' moment of clicking OK is stored, seconds included.
            If rsTimeDiv.Checked Then '현재 시간 사용
                intAttendTimeFlag = Now()
            End If

            ' The scalar result is converted with CInt, and only a positive value counts as
            ' success. A zero or negative result shows the generic error message. Exceptions,
            ' including a failed conversion, go to fnErrorReport.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTEND_INSERT", New System.Data.SqlClient.SqlParameter() {
                                          New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                          New System.Data.SqlClient.SqlParameter("@AttendKey", intAttendKey),
                                          New System.Data.SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                          New System.Data.SqlClient.SqlParameter("@AttendType", IIf(rdoAttendType.Checked = True, 0, 1)),
                                          New System.Data.SqlClient.SqlParameter("@BodyTemp", txtBodyTemp.GetMoneyValue),
                                          New System.Data.SqlClient.SqlParameter("@AttendResult", txtAttendResult.Text),
                                          New System.Data.SqlClient.SqlParameter("@AttendMethod", "PC"),
                                          New System.Data.SqlClient.SqlParameter("@AttendDate", intAttendTimeFlag),
                                          New System.Data.SqlClient.SqlParameter("@LateEarlyTF", chkLateEarlyTF.Checked), '지각, 조퇴 수동 설정
                                          New System.Data.SqlClient.SqlParameter("@Covid19CheckTF", chkCovid19CheckTF.Checked),
                                          New System.Data.SqlClient.SqlParameter("@Ask1", chkAsk1Yes.Checked), '1번째 문진 항목
                                          New System.Data.SqlClient.SqlParameter("@Ask2", chkAsk2Yes.Checked), '2번째 문진 항목
                                          New System.Data.SqlClient.SqlParameter("@Ask3", chkAsk3Yes.Checked) '3번째 문진 항목
                                         }))

            If intResult > 0 Then

                ' The same procedure call handles both cases; only the work-log entry and the
                ' confirmation message differ, based on whether an attendance key was given.
                If intAttendKey = 0 Then '신규 등록일 경우
                    ' The log text records whether the entry was a check-in or a check-out and
                    ' marks it as entered manually.
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, CStr("근태 등록" & "(" & IIf(rdoAttendType.Checked = True, "출근", "퇴근") & "/수동)"), 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("근태 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else '수정의 경우
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "근태 수정", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("근태 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult on a modally shown form already closes it, so Close is
                ' called only when the form was opened modelessly.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK '저장여부 설정
                If Me.Modal = False Then Me.Close()

            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, so after a failed save the user can correct the form and retry.
            pnlMain.Enabled = True '폼 활성화
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "취소 버튼"
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
#End Region

#Region "코로나 문진 체크 박스 컨트롤 1번째 Click 이벤트 - 상호 배타적"

    ''' <summary>
    ''' Clicking Yes always leaves Yes checked and No cleared; clicking an already checked box
    ''' cannot leave both unchecked.
    ''' </summary>
    Private Sub chkAsk1Yes_CheckClick(sender As Object) Handles chkAsk1Yes.CheckClick
        chkAsk1Yes.Checked = True
        chkAsk1No.Checked = False
    End Sub

    Private Sub chkAsk1No_CheckClick(sender As Object) Handles chkAsk1No.CheckClick
        chkAsk1Yes.Checked = False
        chkAsk1No.Checked = True
    End Sub

#End Region

#Region "코로나 문진 체크 박스 컨트롤 2번째 Click 이벤트 - 상호 배타적"

    Private Sub chkAsk2Yes_CheckClick(sender As Object) Handles chkAsk2Yes.CheckClick
        chkAsk2Yes.Checked = True
        chkAsk2No.Checked = False
    End Sub

    Private Sub chkAsk2No_CheckClick(sender As Object) Handles chkAsk2No.CheckClick
        chkAsk2Yes.Checked = False
        chkAsk2No.Checked = True
    End Sub


#End Region

#Region "코로나 문진 체크 박스 컨트롤 3번째 Click 이벤트 - 상호 배타적"
    Private Sub chkAsk3Yes_CheckClick(sender As Object) Handles chkAsk3Yes.CheckClick
        chkAsk3Yes.Checked = True
        chkAsk3No.Checked = False
    End Sub

    Private Sub chkAsk3No_CheckClick(sender As Object) Handles chkAsk3No.CheckClick
        chkAsk3Yes.Checked = False
        chkAsk3No.Checked = True
    End Sub
#End Region

#Region "출입 일시 설정 방식 - 현재시간 무시하는 토글 설정"

    ''' <summary>
    ''' The pickers are editable only while the current-time option is off, matching which value
    ''' btnOk_Click actually saves.
    ''' </summary>
    Private Sub rsTimeDiv_CheckedChanged() Handles rsTimeDiv.CheckedChanged
        dtpAttendDate.Enabled = Not rsTimeDiv.Checked
        dtpAttendTime.Enabled = Not rsTimeDiv.Checked
    End Sub

#End Region

#Region "출,퇴근 변환"

    ''' <summary>
    ''' The one LateEarlyTF flag means late arrival for a check-in and early departure for a
    ''' check-out, so only the checkbox caption changes.
    ''' </summary>
    Private Sub rdoAttendType_CheckedChanged() Handles rdoAttendType.CheckedChanged

        If rdoAttendType.Checked = True Then
            chkLateEarlyTF.fnGetText = "지각"
        Else
            chkLateEarlyTF.fnGetText = "조퇴"
        End If

    End Sub

#End Region

#Region "코로나19 문진 이벤트"
    ''' <summary>
    ''' Shows the questionnaire panel and switches between two fixed form heights, keeping the
    ''' current width.
    ''' </summary>
    Private Sub chkCovid19CheckTF_CheckedChanged() Handles chkCovid19CheckTF.CheckedChanged
        pnlCovid19.Visible = chkCovid19CheckTF.Checked
        If chkCovid19CheckTF.Checked Then
            Me.Size = New Size(Me.Size.Width, 639)
        Else
            Me.Size = New Size(Me.Size.Width, 407)
        End If
    End Sub
#End Region

End Class
