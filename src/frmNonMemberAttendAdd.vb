''' <summary>
''' Dialog for adding or editing one non-member entry/exit record, with an optional three-question
''' health screening. The constructor stores the record key. Load fills the visit-purpose combo,
''' marks loading finished and, for a key above zero, reads that record back into the controls. OK
''' runs fnFormValidCheck, builds the timestamp and sends every field with the key to one insert
''' procedure, so a key of 0 is logged and reported as a new entry and any other key as an edit. A
''' positive scalar result sets DialogResult OK, and the inputs are re-enabled on every exit path.
''' </summary>
Public Class frmNonMemberAttendAdd
    Inherits frm00ShowDialog

    Private intAttendKey As Integer = 0
    ''' <summary>
    ''' Stays False until sbInitCombo has run in Load, so rsModal_CheckedChanged ignores changes
    ''' made before then.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Sub New(Optional AttendKey As Integer = 0)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intAttendKey = AttendKey

    End Sub
    Private Sub frmNonMemberAttendAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCombo()
        Me.FORM_LOAD_COMPLETE_TF = True
        ' Only an existing record is read back; a new entry keeps the designer defaults.
        If intAttendKey > 0 Then
            Call update_attend()
        End If
    End Sub

    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' When the form is opened with Show rather than ShowDialog, the modal toggle is hidden and
        ' a text message is shown in its place.
        If Me.Modal = False Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub
    Private Sub sbInitCombo()

        FUNC_COMBO.fnSetAutoComboVisitPurpose(cboVisitKey, "방문 목적")

    End Sub

    Private Sub update_attend()

        Dim dr As DataRow

        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN, "CS_NONMEMBER_ATTEND_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@AttendKey", intAttendKey)
            )

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so if several rows come back the last one
                ' wins.
                For Each dr In dt.Rows
                    ' Clears the "use current time" toggle so the stored timestamp stays in the
                    ' pickers; left checked, a save would replace it with Now.
                    rsTimeDiv.Checked = False

                    ' AttendType 0 checks rdoAttendType, and the save maps it back with
                    ' IIf(checked, 0, 1), so 0 returns as 0 and any other stored value returns as
                    ' 1.
                    rdoAttendType.Checked = CInt(dr("AttendType")) = 0
                    dtpAttendDate.Value = CDate(dr("AttendDate"))
                    ' Both pickers get the same value; on save the date comes from dtpAttendDate
                    ' and the hour and minute from dtpAttendTime.
                    dtpAttendTime.Value = CDate(dr("AttendDate"))

                    txtNonMemberName.Text = dr("NonMemberName").ToString
                    txtNonMemberMobile.Text = dr("NonMemberMobile").ToString
                    cboVisitKey.fnSetKey("") = CStr(dr("VisitKey"))
                    txtBodyTemp.SetMoneyValue = CStr(dr("BodyTemp"))

                    txtAttendResult.Text = CStr(dr("AttendResult"))

                    chkAutoRemoveTF.Checked = CBool(dr("AutoRemoveTF"))

                    ' Setting this raises chkCovid19CheckTF_CheckedChanged, which shows or hides
                    ' the screening panel and resizes the form.
                    chkCovid19CheckTF.Checked = CBool(dr("Covid19CheckTF"))
                    ' Each answer is stored as one flag, so each Yes/No pair is set to opposites
                    ' and exactly one box is checked after loading.
                    chkAsk1Yes.Checked = CBool(dr("Ask1"))
                    chkAsk1No.Checked = Not CBool(dr("Ask1"))
                    chkAsk2Yes.Checked = CBool(dr("Ask2"))
                    chkAsk2No.Checked = Not CBool(dr("Ask2"))
                    chkAsk3Yes.Checked = CBool(dr("Ask3"))
                    chkAsk3No.Checked = Not CBool(dr("Ask3"))

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Disables the inputs before checking. On False the caller re-enables them; on True they stay
    ''' disabled until the Finally block in btnOk_Click.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Rejects only when both are empty, so a name alone or a mobile number alone is enough.
        If txtNonMemberName.Text.Length = 0 And txtNonMemberMobile.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이름 또는 연락처를 입력하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' The answers are validated only while screening is on; otherwise they are still sent, but
        ' unchecked.
        If chkCovid19CheckTF.Checked Then

            If chkAsk1Yes.Checked = False And chkAsk1No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("1번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If chkAsk2Yes.Checked = False And chkAsk2No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("2번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If chkAsk3Yes.Checked = False And chkAsk3No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("3번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' Any Yes answer brings up a warning; choosing No there cancels the save, and choosing
            ' Yes goes on with it.
            If (chkAsk1Yes.Checked Or chkAsk2Yes.Checked Or chkAsk3Yes.Checked) Then
                If FUNC_MSGBOX.ShowMsg(
                    "발열 또는 호흡기 증상이 있을 경우 코로나바이러스감염증-19 감염이 의심될 수 있습니다. 가까운 선별진료소 검진을 권장합니다." & vbCrLf &
                    "그래도, 출입 등록을 하시겠습니까?",
                    MsgBoxStyle.Question Or MsgBoxStyle.YesNo
                ) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If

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
            Cursor = Cursors.WaitCursor

            ' Seconds are always zeroed. For example, a time picker showing 14:30:45 on the chosen
            ' date gives that date at 14:30:00.
            Dim dtAttendDate As Date = New Date(dtpAttendDate.Value.Year,
                                            dtpAttendDate.Value.Month,
                                            dtpAttendDate.Value.Day,
                                            dtpAttendTime.Value.Hour,
                                            dtpAttendTime.Value.Minute,
                                            0)

            ' With the toggle on, both pickers are disabled and the current time is used, seconds
            ' included.
            If rsTimeDiv.Checked Then
                dtAttendDate = Now
            End If

            ' A scalar above zero counts as success. Zero or less shows the generic error message
            ' and leaves the form open for another try.
            If CInt(DBCONN.fnGetExecProcScalar(
                DBCONN.SV_MAIN, "CS_NONMEMBER_ATTEND_INSERT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@AttendKey", intAttendKey),
                New SqlClient.SqlParameter("@AttendDate", dtAttendDate),
                New SqlClient.SqlParameter("@AttendType", IIf(rdoAttendType.Checked, 0, 1)),
                New SqlClient.SqlParameter("@AttendResult", txtAttendResult.Text),
                New SqlClient.SqlParameter("@NonMemberName", txtNonMemberName.Text),
                New SqlClient.SqlParameter("@NonMemberMobile", txtNonMemberMobile.Text),
                New SqlClient.SqlParameter("@VisitKey", cboVisitKey.fnGetSelectedKey()),
                New SqlClient.SqlParameter("@BodyTemp", txtBodyTemp.GetMoneyValue),
                New SqlClient.SqlParameter("@AutoRemoveTF", chkAutoRemoveTF.Checked),
                New SqlClient.SqlParameter("@Covid19CheckTF", chkCovid19CheckTF.Checked),
                New SqlClient.SqlParameter("@Ask1", chkAsk1Yes.Checked),
                New SqlClient.SqlParameter("@Ask2", chkAsk2Yes.Checked),
                New SqlClient.SqlParameter("@Ask3", chkAsk3Yes.Checked)
                )
            ) > 0 Then
                ' Key 0 logs an insert whose label shows entry or exit, following rdoAttendType;
                ' any other key logs an update.
                If intAttendKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, CStr("비회원 출입 등록(" & IIf(rdoAttendType.Checked, "입장", "퇴장") & "/수동)"), 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("비회원 출입 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "비회원 출입 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("비회원 출입 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes a modal dialog by itself; a form opened with Show
                ' needs the explicit Close on the next line.
                Me.DialogResult = DialogResult.OK

                If Me.Modal = False Then Me.Close()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each pair acts as a radio group. Clicking a box that is already checked keeps it checked, so
    ''' once a pair is answered it cannot be cleared back to no answer.
    ''' </summary>
    Private Sub chkAsk1Yes_CheckClick(sender As Object) Handles chkAsk1Yes.CheckClick
        chkAsk1Yes.Checked = True
        chkAsk1No.Checked = False
    End Sub

    Private Sub chkAsk1No_CheckClick(sender As Object) Handles chkAsk1No.CheckClick
        chkAsk1Yes.Checked = False
        chkAsk1No.Checked = True
    End Sub

    Private Sub chkAsk2Yes_CheckClick(sender As Object) Handles chkAsk2Yes.CheckClick
        chkAsk2Yes.Checked = True
        chkAsk2No.Checked = False
    End Sub

    Private Sub chkAsk2No_CheckClick(sender As Object) Handles chkAsk2No.CheckClick
        chkAsk2Yes.Checked = False
        chkAsk2No.Checked = True
    End Sub

    Private Sub chkAsk3Yes_CheckClick(sender As Object) Handles chkAsk3Yes.CheckClick
        chkAsk3Yes.Checked = True
        chkAsk3No.Checked = False
    End Sub

    Private Sub chkAsk3No_CheckClick(sender As Object) Handles chkAsk3No.CheckClick
        chkAsk3Yes.Checked = False
        chkAsk3No.Checked = True
    End Sub

    ''' <summary>
    ''' The pickers are editable only when the current-time toggle is off, which matches the save
    ''' logic above.
    ''' </summary>
    Private Sub rsTimeDiv_CheckedChanged() Handles rsTimeDiv.CheckedChanged
        dtpAttendDate.Enabled = Not rsTimeDiv.Checked
        dtpAttendTime.Enabled = Not rsTimeDiv.Checked
    End Sub

    Private Sub chkCovid19CheckTF_CheckedChanged() Handles chkCovid19CheckTF.CheckedChanged
        ' The form height is 655 with the screening panel and 423 without it; the width is kept.
        pnlCovid19.Visible = chkCovid19CheckTF.Checked
        If chkCovid19CheckTF.Checked Then
            Me.Size = New Size(Me.Size.Width, 655)
        Else
            Me.Size = New Size(Me.Size.Width, 423)
        End If
    End Sub

    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        ' After loading, unchecking the toggle sets DialogResult to No, which closes a modal
        ' dialog; before that, the flag skips the change.
        If Me.FORM_LOAD_COMPLETE_TF AndAlso rsModal.Checked = False Then
            Me.DialogResult = DialogResult.No
        End If
    End Sub
End Class
