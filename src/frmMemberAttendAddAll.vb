' Dialog for entering an attendance record: an in/out toggle, a date and time, and an alert
' checkbox. Load labels the toggle and sets both pickers to the current moment. OK runs the
' validation step, then returns DialogResult.OK to the caller; Cancel just closes.
Imports RiverControl

Public Class frmMemberAttendAddAll

    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMemberAttendAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        rdoAttendType.fnSetOnText = VARS_ATTEND.VARS_ATTEND_IN_NAME
        rdoAttendType.fnSetOffText = VARS_ATTEND.VARS_ATTEND_OUT_NAME

        '---------------------------------------------------------
        dtpAttendDate.Value = Now
        dtpAttendTime.Value = Now

        FORM_LOAD_COMPLETE_TF = True
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons and currently always returns True, so the caller must
    ''' re-enable those controls on every path.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        ' 마지막에 Enabled true
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        '----------------------------------------------------------

        Return True
    End Function


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        ' On a modal form, setting DialogResult closes it and hands OK back to ShowDialog.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    '-----------------------------------------------------------------------------------------------


    Private Sub rdoAttendTypeIn_CheckedChanged() Handles rdoAttendType.CheckedChanged
        ' Checked means "in", so the alert label follows the toggle.
        If rdoAttendType.Checked Then
            chkSmsSendTF.fnGetText = VARS_ATTEND.VARS_ATTEND_IN_NAME & " 알림"
        Else
            chkSmsSendTF.fnGetText = VARS_ATTEND.VARS_ATTEND_OUT_NAME & " 알림"
        End If
    End Sub


    Private Sub rsTimeDiv_CheckedChanged() Handles rsTimeDiv.CheckedChanged
        ' While rsTimeDiv is checked, both date and time pickers are locked.
        dtpAttendDate.Enabled = Not rsTimeDiv.Checked
        dtpAttendTime.Enabled = Not rsTimeDiv.Checked
    End Sub


End Class
