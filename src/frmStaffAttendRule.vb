' Edits the weekly attendance rule of one login account: an on/off flag per weekday with start and
' end times, late and early minute allowances, and a PC login flag. The key given to the
' constructor is used on load to fill the staff summary boxes and the rule controls from two
' select procedures. The OK button saves under that same key through an insert procedure. Picker
' events keep each day's start no later than its end, the two "all" pickers copy into every day,
' and each change reruns sbCalcHourSum to show the weekly total. Another staff member's rule can
' be copied into the controls, but nothing reaches the database until OK is confirmed.
Imports RiverControl

Public Class frmStaffAttendRule
    ''' <summary>
    ''' Login key whose rule this form shows and saves. It is set only in the constructor, so
    ''' copying another staff member's rule never changes where OK saves.
    ''' </summary>
    Dim intLoginKey As Integer = 0
    Sub New(LoginKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey

    End Sub
    Private Sub frmStaffAttendRule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the "all" pickers fires their ValueChanged handlers, which copy 09:00 and 18:00
        ' into every day's start and end as defaults.
        dtpAllStart.Value = #1/1/2020 9:00:00 AM#
        dtpAllEnd.Value = #1/1/2020 6:00:00 PM#

        update_staff()
        ' Runs after the defaults above, so a login with no saved rule rows keeps 09:00–18:00 on
        ' every day.
        UpdateInfo_AttendRule(intLoginKey)


    End Sub
    Private Sub update_staff()
        Try
            ' The wait cursor is reset in Finally, so it is restored even when the query throws.
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey)
                                            )
            ' If several rows return, the last row's values remain in the boxes. With no rows the
            ' boxes keep whatever they held.
            If dt.Rows.Count > 0 Then
                For Each odr As DataRow In dt.Rows
                    txtStaffCode.Text = odr.Item("StaffCode").ToString()
                    ' Trim drops the joining space when one part is empty, so a group name with an
                    ' empty grade name shows as the group name alone, and two empty parts give an
                    ' empty box.
                    txtLoginGroupName.Text = (odr.Item("LoginGroupName").ToString() & " " & odr.Item("LoginGradeName").ToString()).Trim()
                    txtLoginName.Text = (odr.Item("LoginName").ToString() & " " & odr.Item("LoginPositionName").ToString()).Trim()

                Next
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Loads the rule for any login key into the controls and serves both this form's own login and
    ''' the copy from another staff member. With no rows the controls keep their current values.
    ''' </summary>
    Private Sub UpdateInfo_AttendRule(intLoginKeyDirect As Integer)
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTENDRULE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKeyDirect)
                                            )
            If dt.Rows.Count > 0 Then
                For Each odr As DataRow In dt.Rows
                    ' Row values are assigned by implicit conversion, so a DBNull or a number
                    ' outside a control's range throws. The Catch then reports it, and the later
                    ' fields of that row are left unset.
                    chkPcLoginTF.Checked = odr.Item("PcLoginTF")
                    nudLateMinute.Value = odr.Item("LateMinute")
                    nudEarlyMinute.Value = odr.Item("EarlyMinute")

                    ' Each assignment fires the matching CheckedChanged or ValueChanged handler,
                    ' so pickers are enabled and the total recalculated as fields arrive. Start is
                    ' set before end. With equal date parts, current 09:00–18:00 and loaded
                    ' 19:00–22:00 pass through 19:00–19:00 before the loaded end replaces it.
                    chkSunTF.Checked = odr.Item("SunTF")
                    dtpSunStart.Value = odr.Item("SunStart")
                    dtpSunEnd.Value = odr.Item("SunEnd")

                    chkMonTF.Checked = odr.Item("MonTF")
                    dtpMonStart.Value = odr.Item("MonStart")
                    dtpMonEnd.Value = odr.Item("MonEnd")

                    chkTueTF.Checked = odr.Item("TueTF")
                    dtpTueStart.Value = odr.Item("TueStart")
                    dtpTueEnd.Value = odr.Item("TueEnd")

                    chkWedTF.Checked = odr.Item("WedTF")
                    dtpWedStart.Value = odr.Item("WedStart")
                    dtpWedEnd.Value = odr.Item("WedEnd")

                    chkThuTF.Checked = odr.Item("ThuTF")
                    dtpThuStart.Value = odr.Item("ThuStart")
                    dtpThuEnd.Value = odr.Item("ThuEnd")

                    chkFriTF.Checked = odr.Item("FriTF")
                    dtpFriStart.Value = odr.Item("FriStart")
                    dtpFriEnd.Value = odr.Item("FriEnd")

                    chkSatTF.Checked = odr.Item("SatTF")
                    dtpSatStart.Value = odr.Item("SatStart")
                    dtpSatEnd.Value = odr.Item("SatEnd")
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean

        ' Controls are disabled before the prompt so they stay locked through the save. On No the
        ' caller re-enables them; otherwise btnOk_Click's Finally does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Any answer other than No counts as confirmation.
        If ShowMsg("근무시간을 변경하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Return False
        Else
            Return True
        End If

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
            ' The scalar result decides success: above zero means saved. Zero or Nothing (CInt
            ' gives 0) shows the generic error message, and a non-numeric result throws into the
            ' Catch. All seven days are sent with their times even when unchecked, and times go as
            ' full DateTime values, date part included.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTENDRULE_INSERT",
                                                  New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                                  New SqlClient.SqlParameter("@PcLoginTF", chkPcLoginTF.Checked),
                                                  New SqlClient.SqlParameter("@LateMinute", nudLateMinute.Value),
                                                  New SqlClient.SqlParameter("@EarlyMinute", nudEarlyMinute.Value),
                                                  New SqlClient.SqlParameter("@SunTF", chkSunTF.Checked),
                                                  New SqlClient.SqlParameter("@SunStart", dtpSunStart.Value),
                                                  New SqlClient.SqlParameter("@SunEnd", dtpSunEnd.Value),
                                                  New SqlClient.SqlParameter("@MonTF", chkMonTF.Checked),
                                                  New SqlClient.SqlParameter("@MonStart", dtpMonStart.Value),
                                                  New SqlClient.SqlParameter("@MonEnd", dtpMonEnd.Value),
                                                  New SqlClient.SqlParameter("@TueTF", chkTueTF.Checked),
                                                  New SqlClient.SqlParameter("@TueStart", dtpTueStart.Value),
                                                  New SqlClient.SqlParameter("@TueEnd", dtpTueEnd.Value),
                                                  New SqlClient.SqlParameter("@WedTF", chkWedTF.Checked),
                                                  New SqlClient.SqlParameter("@WedStart", dtpWedStart.Value),
                                                  New SqlClient.SqlParameter("@WedEnd", dtpWedEnd.Value),
                                                  New SqlClient.SqlParameter("@ThuTF", chkThuTF.Checked),
                                                  New SqlClient.SqlParameter("@ThuStart", dtpThuStart.Value),
                                                  New SqlClient.SqlParameter("@ThuEnd", dtpThuEnd.Value),
                                                  New SqlClient.SqlParameter("@FriTF", chkFriTF.Checked),
                                                  New SqlClient.SqlParameter("@FriStart", dtpFriStart.Value),
                                                  New SqlClient.SqlParameter("@FriEnd", dtpFriEnd.Value),
                                                  New SqlClient.SqlParameter("@SatTF", chkSatTF.Checked),
                                                  New SqlClient.SqlParameter("@SatStart", dtpSatStart.Value),
                                                  New SqlClient.SqlParameter("@SatEnd", dtpSatEnd.Value)
                                                 )) > 0 Then

                ' The activity log entry is written only after a successful save.
                fnAddWorking(WORK_UPDATE, "근무 시간 수정", 0, 0, 0, 0, False)

                Call ShowMsg("근무 시간이 변경되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult on a modally shown form closes it and hands OK to the
                ' caller. On failure the form stays open so the user can try again.
                Me.DialogResult = DialogResult.OK
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)

        Finally
            ' Re-enabling happens in Finally, so the controls unlock after success, failure or an
            ' exception alike.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnGetOtherStaff_Click(sender As Object, e As EventArgs) Handles btnGetOtherStaff.Click
        Try
            ' Using disposes the search dialog after its name and key have been read. The chosen
            ' staff member's rule only fills the controls, and it is saved under this form's own
            ' login key if OK is then pressed. A staff member with no saved rule leaves the
            ' controls unchanged.
            Using sfrmStaff As New frmStaffSearch("")
            If sfrmStaff.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Call ShowMsg(sfrmStaff.fnGetLoginName() & " 직원의 근무시간 설정을 가져옵니다.", MsgBoxStyle.Information)
                Call UpdateInfo_AttendRule(sfrmStaff.fnGetLoginKey())
            End If
            End Using
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Switches only how every time picker displays, between 24-hour "HH" and AM/PM "tt hh" forms.
    ''' Picker values and the hour total are unaffected.
    ''' </summary>
    Private Sub chk24HoursTF_CheckedChanged() Handles chk24HoursTF.CheckedChanged

        If chk24HoursTF.Checked = True Then

            dtpAllStart.CustomFormat = "HH시 mm분"
            dtpAllEnd.CustomFormat = "HH시 mm분"

            dtpSunStart.CustomFormat = "HH시 mm분"
            dtpSunEnd.CustomFormat = "HH시 mm분"

            dtpMonStart.CustomFormat = "HH시 mm분"
            dtpMonEnd.CustomFormat = "HH시 mm분"

            dtpTueStart.CustomFormat = "HH시 mm분"
            dtpTueEnd.CustomFormat = "HH시 mm분"

            dtpWedStart.CustomFormat = "HH시 mm분"
            dtpWedEnd.CustomFormat = "HH시 mm분"

            dtpThuStart.CustomFormat = "HH시 mm분"
            dtpThuEnd.CustomFormat = "HH시 mm분"

            dtpFriStart.CustomFormat = "HH시 mm분"
            dtpFriEnd.CustomFormat = "HH시 mm분"

            dtpSatStart.CustomFormat = "HH시 mm분"
            dtpSatEnd.CustomFormat = "HH시 mm분"

        Else

            dtpAllStart.CustomFormat = "tt hh시 mm분"
            dtpAllEnd.CustomFormat = "tt hh시 mm분"

            dtpSunStart.CustomFormat = "tt hh시 mm분"
            dtpSunEnd.CustomFormat = "tt hh시 mm분"

            dtpMonStart.CustomFormat = "tt hh시 mm분"
            dtpMonEnd.CustomFormat = "tt hh시 mm분"

            dtpTueStart.CustomFormat = "tt hh시 mm분"
            dtpTueEnd.CustomFormat = "tt hh시 mm분"

            dtpWedStart.CustomFormat = "tt hh시 mm분"
            dtpWedEnd.CustomFormat = "tt hh시 mm분"

            dtpThuStart.CustomFormat = "tt hh시 mm분"
            dtpThuEnd.CustomFormat = "tt hh시 mm분"

            dtpFriStart.CustomFormat = "tt hh시 mm분"
            dtpFriEnd.CustomFormat = "tt hh시 mm분"

            dtpSatStart.CustomFormat = "tt hh시 mm분"
            dtpSatEnd.CustomFormat = "tt hh시 mm분"

        End If

    End Sub

    ''' <summary>
    ''' Each day's checkbox enables its two pickers and reruns the total, which counts only checked
    ''' days. An unchecked day's times are still sent when OK saves.
    ''' </summary>
    Private Sub chkSunTF_CheckedChanged() Handles chkSunTF.CheckedChanged
        dtpSunStart.Enabled = chkSunTF.Checked
        dtpSunEnd.Enabled = chkSunTF.Checked

        sbCalcHourSum()
    End Sub
    Private Sub chkMonTF_CheckedChanged() Handles chkMonTF.CheckedChanged
        dtpMonStart.Enabled = chkMonTF.Checked
        dtpMonEnd.Enabled = chkMonTF.Checked

        sbCalcHourSum()
    End Sub
    Private Sub chkTueTF_CheckedChanged() Handles chkTueTF.CheckedChanged
        dtpTueStart.Enabled = chkTueTF.Checked
        dtpTueEnd.Enabled = chkTueTF.Checked

        sbCalcHourSum()
    End Sub

    Private Sub chkWedTF_CheckedChanged() Handles chkWedTF.CheckedChanged
        dtpWedStart.Enabled = chkWedTF.Checked
        dtpWedEnd.Enabled = chkWedTF.Checked

        sbCalcHourSum()
    End Sub

    Private Sub chkThuTF_CheckedChanged() Handles chkThuTF.CheckedChanged
        dtpThuStart.Enabled = chkThuTF.Checked
        dtpThuEnd.Enabled = chkThuTF.Checked

        sbCalcHourSum()
    End Sub

    Private Sub chkFriTF_CheckedChanged() Handles chkFriTF.CheckedChanged
        dtpFriStart.Enabled = chkFriTF.Checked
        dtpFriEnd.Enabled = chkFriTF.Checked

        sbCalcHourSum()
    End Sub

    Private Sub chkSatTF_CheckedChanged() Handles chkSatTF.CheckedChanged
        dtpSatStart.Enabled = chkSatTF.Checked
        dtpSatEnd.Enabled = chkSatTF.Checked

        sbCalcHourSum()
    End Sub


    ''' <summary>
    ''' Copies into all seven days whether or not they are checked. Each assignment fires
    ''' dtpStart_ValueChanged, which clamps ends and recalculates.
    ''' </summary>
    Private Sub dtpAllStart_ValueChanged(sender As Object, e As EventArgs) Handles dtpAllStart.ValueChanged
        dtpSunStart.Value = dtpAllStart.Value
        dtpMonStart.Value = dtpAllStart.Value
        dtpTueStart.Value = dtpAllStart.Value
        dtpWedStart.Value = dtpAllStart.Value
        dtpThuStart.Value = dtpAllStart.Value
        dtpFriStart.Value = dtpAllStart.Value
        dtpSatStart.Value = dtpAllStart.Value

    End Sub

    ''' <summary>
    ''' Copies into all seven day ends. Each assignment fires dtpEnd_ValueChanged, so a day whose
    ''' start is later than the new end has its start pulled down to it.
    ''' </summary>
    Private Sub dtpAllEnd_ValueChanged(sender As Object, e As EventArgs) Handles dtpAllEnd.ValueChanged
        dtpSunEnd.Value = dtpAllEnd.Value
        dtpMonEnd.Value = dtpAllEnd.Value
        dtpTueEnd.Value = dtpAllEnd.Value
        dtpWedEnd.Value = dtpAllEnd.Value
        dtpThuEnd.Value = dtpAllEnd.Value
        dtpFriEnd.Value = dtpAllEnd.Value
        dtpSatEnd.Value = dtpAllEnd.Value

    End Sub

    ''' <summary>
    ''' One handler serves all seven start pickers and rechecks every day, not only the sender. A
    ''' start later than its end drags the end up to match, so moving a start to 19:00 with its end
    ''' at 18:00 makes both 19:00. The comparison covers the whole DateTime, date part included.
    ''' </summary>
    Private Sub dtpStart_ValueChanged(sender As Object, e As EventArgs) Handles dtpSunStart.ValueChanged, dtpMonStart.ValueChanged, dtpTueStart.ValueChanged, dtpWedStart.ValueChanged, dtpThuStart.ValueChanged, dtpFriStart.ValueChanged, dtpSatStart.ValueChanged

        If dtpSunStart.Value > dtpSunEnd.Value Then
            dtpSunEnd.Value = dtpSunStart.Value
        End If

        If dtpMonStart.Value > dtpMonEnd.Value Then
            dtpMonEnd.Value = dtpMonStart.Value
        End If

        If dtpTueStart.Value > dtpTueEnd.Value Then
            dtpTueEnd.Value = dtpTueStart.Value
        End If

        If dtpWedStart.Value > dtpWedEnd.Value Then
            dtpWedEnd.Value = dtpWedStart.Value
        End If

        If dtpThuStart.Value > dtpThuEnd.Value Then
            dtpThuEnd.Value = dtpThuStart.Value
        End If

        If dtpFriStart.Value > dtpFriEnd.Value Then
            dtpFriEnd.Value = dtpFriStart.Value
        End If

        If dtpSatStart.Value > dtpSatEnd.Value Then
            dtpSatEnd.Value = dtpSatStart.Value
        End If


        sbCalcHourSum()
    End Sub

    ''' <summary>
    ''' Mirrors dtpStart_ValueChanged: an end earlier than its start pulls the start down. The start
    ''' it writes fires dtpStart_ValueChanged, which finds the pair equal and changes nothing, so
    ''' the two handlers do not keep triggering each other.
    ''' </summary>
    Private Sub dtpEnd_ValueChanged(sender As Object, e As EventArgs) Handles dtpSunEnd.ValueChanged, dtpMonEnd.ValueChanged, dtpTueEnd.ValueChanged, dtpWedEnd.ValueChanged, dtpThuEnd.ValueChanged, dtpFriEnd.ValueChanged, dtpSatEnd.ValueChanged

        If dtpSunStart.Value > dtpSunEnd.Value Then
            dtpSunStart.Value = dtpSunEnd.Value
        End If

        If dtpMonStart.Value > dtpMonEnd.Value Then
            dtpMonStart.Value = dtpMonEnd.Value
        End If

        If dtpTueStart.Value > dtpTueEnd.Value Then
            dtpTueStart.Value = dtpTueEnd.Value
        End If

        If dtpWedStart.Value > dtpWedEnd.Value Then
            dtpWedStart.Value = dtpWedEnd.Value
        End If

        If dtpThuStart.Value > dtpThuEnd.Value Then
            dtpThuStart.Value = dtpThuEnd.Value
        End If

        If dtpFriStart.Value > dtpFriEnd.Value Then
            dtpFriStart.Value = dtpFriEnd.Value
        End If

        If dtpSatStart.Value > dtpSatEnd.Value Then
            dtpSatStart.Value = dtpSatEnd.Value
        End If


        sbCalcHourSum()
    End Sub

    ''' <summary>
    ''' Sums DateDiff minutes over checked days only and formats the total. For example, Monday to
    ''' Friday checked at 09:00–18:00 gives 5 × 540 = 2700 minutes. With no day checked it shows 0분.
    ''' </summary>
    Private Sub sbCalcHourSum()
        Try
            Dim sumTime As Integer = 0

            If chkSunTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpSunStart.Value, dtpSunEnd.Value)
            If chkMonTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpMonStart.Value, dtpMonEnd.Value)
            If chkTueTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpTueStart.Value, dtpTueEnd.Value)
            If chkWedTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpWedStart.Value, dtpWedEnd.Value)
            If chkThuTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpThuStart.Value, dtpThuEnd.Value)
            If chkFriTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpFriStart.Value, dtpFriEnd.Value)
            If chkSatTF.Checked Then sumTime += DateDiff(DateInterval.Minute, dtpSatStart.Value, dtpSatEnd.Value)

            ' Totals under an hour show minutes only, so 45 minutes becomes 45분.
            If sumTime < 60 Then
                txtWorkHoursSum.Text = sumTime & "분"
            Else
                ' Integer division gives whole hours and Mod gives the remainder, padded to two
                ' digits, so 2705 minutes becomes 45시간 05분 and 2700 becomes 45시간 00분.
                txtWorkHoursSum.Text = (sumTime \ 60).ToString & "시간 " & (sumTime Mod 60).ToString.PadLeft(2, "0"c) & "분"
            End If


        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub
End Class
