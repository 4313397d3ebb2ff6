''' <summary>
''' Records a clock-in or clock-out for the logged-in user, using the type code passed to the
''' constructor, with an optional symptom questionnaire. The timestamp is fixed when the form is
''' created, shown on load and sent unchanged on submit. On OK, fnFormValidCheck disables the panel
''' and buttons and checks the answers. btnOk_Click then either re-enables the controls on
''' rejection, or calls the insert procedure, writes a work log entry and closes the form, restoring
''' the controls in its Finally block. Click handlers keep each Yes/No pair mutually exclusive, and
''' the questionnaire checkbox shows its panel and resizes the form.
''' </summary>
Public Class frmStaffAttendAddSelf : Inherits frm00ShowDialog
    Dim intAttendType As Integer = 0
    ''' <summary>
    ''' Set once when the instance is created, so the time shown on load and the time stored are
    ''' identical even if the user waits before pressing OK.
    ''' </summary>
    Dim dtpAttendDate As Date = Now
    Public Sub New(AttendType As Integer)
        InitializeComponent()

        'This call is required by the designer.

        '출근:0 퇴근:1
        intAttendType = AttendType

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmStaffAttendAddSelf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtAttendDate.Text = dtpAttendDate.ToString("yyyy년 MM월 dd일 HH시 mm분")
        ' Any value other than 0 is treated as leaving, not only 1.
        If intAttendType = 0 Then 'Attend 
            txtAttendTypeText.Text = "출근"
        Else
            txtAttendTypeText.Text = "퇴근"
        End If

    End Sub

    Private Function fnFormValidCheck() As Boolean
        '  Form에 대한 전체적인 Valid 체크
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' The three questions are checked only when the questionnaire is enabled; with it
        ' unchecked the form passes without any answers.
        If chkCovid19CheckTF.Checked = True Then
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
            ' Any Yes answer asks for confirmation; choosing No cancels the registration, and
            ' choosing Yes lets it continue.
            If chkAsk1Yes.Checked = True Or chkAsk2Yes.Checked = True Or chkAsk3Yes.Checked = True Then
                If FUNC_MSGBOX.ShowMsg("발열 또는 호흡기 증상이 있을 경우 코로나바이러스감염증-19 감염이 의심될 수 있습니다. 가까운 선별진료소 검진을 권장합니다." & vbCrLf & "그래도, 출입 등록을 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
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
            ' The scalar result is treated as the new attendance key, and 0 or less means the
            ' insert failed. Only the Yes boxes are sent, so an unanswered question and a No
            ' answer both go as False.
            Dim intAttendKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTEND_INSERT_LOGIN",
                                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                     New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                                     New SqlClient.SqlParameter("@AttendType", intAttendType),
                                                                     New SqlClient.SqlParameter("@BodyTemp", txtBodyTemp.GetMoneyValue),
                                                                     New SqlClient.SqlParameter("@AttendDate", dtpAttendDate),
                                                                     New SqlClient.SqlParameter("@Covid19CheckTF", chkCovid19CheckTF.Checked),
                                                                     New SqlClient.SqlParameter("@Ask1", chkAsk1Yes.Checked),
                                                                     New SqlClient.SqlParameter("@Ask2", chkAsk2Yes.Checked),
                                                                     New SqlClient.SqlParameter("@Ask3", chkAsk3Yes.Checked))

            If intAttendKey > 0 Then

                ' IIf picks the same label the load handler showed for this type code.
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "근태 등록(" & IIf(intAttendType = 0, "출근", "퇴근") & "/로그인)", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("근태 등록이 완료되었습니다.", MsgBoxStyle.Information)
                ' For a modal dialog, setting DialogResult closes it, so only a modeless instance
                ' needs the explicit Close.
                Me.DialogResult = DialogResult.OK
                If Me.Modal Then
                Else : Me.Close()
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, failure and exception alike; after success the form is already
            ' closing.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkAsk1Yes_CheckClick(sender As Object) Handles chkAsk1Yes.CheckClick
        ' A click always leaves the clicked box checked and its partner unchecked, so clicking the
        ' same box again does not clear the answer.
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
    ''' The form grows taller when the questionnaire panel is shown and shorter when it is hidden;
    ''' the width is kept.
    ''' </summary>
    Private Sub chkCovid19CheckTF_CheckedChanged() Handles chkCovid19CheckTF.CheckedChanged
        pnlCovid19.Visible = chkCovid19CheckTF.Checked
        If chkCovid19CheckTF.Checked = True Then
            Me.Size = New Size(Me.Size.Width, 551)
        Else
            Me.Size = New Size(Me.Size.Width, 319)
        End If
    End Sub
End Class
