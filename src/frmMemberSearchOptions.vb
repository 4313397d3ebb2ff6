''' <summary>
''' Search-options dialog in which each date checkbox switches its paired date picker on or off, and
''' the combo boxes are filled only when fnSetCombo is called. fnSetCombo also sets several captions
''' from shared CUSTOM_NAME constants. The OK button sets the dialog result to OK.
''' </summary>
Public Class frmMemberSearchOptions

    Private Sub frmMemberSearchOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Labels and combo prompts come from the same constant, so a renamed field shows the same name
    ''' in both places.
    ''' </summary>
    Public Sub fnSetCombo()


        Me.lblAgeRange.Text = CUSTOM_NAME_AGERANGE
        Me.lblRegReason.Text = CUSTOM_NAME_REGREASON
        Me.lblAdverChannel.Text = CUSTOM_NAME_ADVERCHANNEL

        Me.chkBirthDateTF.Text = CUSTOM_NAME_BIRTH
        Me.chkEventDateTF.Text = CUSTOM_NAME_WEDDING

        Call fnSetAutoComboRegReason(cboRegReason, CUSTOM_NAME_REGREASON + " 선택")
        Call fnSetAutoComboAdverChannel(cboAdverChannel, CUSTOM_NAME_ADVERCHANNEL + " 선택")
        Call fnSetAutoComboAgeRange(cboAgeRange, CUSTOM_NAME_AGERANGE + " 선택")
        Call fnSetAutoComboGender(cboGender, "성별 선택")
    End Sub

    ''' <summary>
    ''' Relaxed delegate binding lets this handler omit the sender and event-args parameters; the
    ''' picker is editable only while its checkbox is ticked.
    ''' </summary>
    Private Sub chkRegDateTF_CheckedChanged() Handles chkRegDateTF.CheckedChanged
        Me.dtpRegDate.Enabled = chkRegDateTF.Checked
    End Sub

    Private Sub chkEndDateTF_CheckedChanged() Handles chkEndDateTF.CheckedChanged
        Me.dtpEndDate.Enabled = chkEndDateTF.Checked
    End Sub

    Private Sub chkPayDateTF_CheckedChanged() Handles chkPayDateTF.CheckedChanged
        Me.dtpPayDate.Enabled = chkPayDateTF.Checked
    End Sub

    Private Sub chkReserveDateTF_CheckedChanged() Handles chkReserveDateTF.CheckedChanged
        Me.dtpReserveDate.Enabled = chkReserveDateTF.Checked
    End Sub

    Private Sub chkCounselDateTF_CheckedChanged() Handles chkCounselDateTF.CheckedChanged
        Me.dtpCounselDate.Enabled = chkCounselDateTF.Checked
    End Sub

    Private Sub chkAttendDateTF_CheckedChanged() Handles chkAttendDateTF.CheckedChanged
        Me.dtpAttendDate.Enabled = chkAttendDateTF.Checked
    End Sub

    Private Sub chkBirthDateTF_CheckedChanged() Handles chkBirthDateTF.CheckedChanged
        Me.dtpBirthDate.Enabled = chkBirthDateTF.Checked
    End Sub

    Private Sub chkEventDateTF_CheckedChanged() Handles chkEventDateTF.CheckedChanged
        Me.dtpEventDate.Enabled = chkEventDateTF.Checked
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
End Class
