' Lets the user look over the day's existing reservations and choose a start and end hour while
' adding a member reservation. Changing the date, room or reserver combo reloads the day's list
' through sbReserveDateChanged and sbReserveListTargetDate. Rows that clash with the current
' choices are coloured so conflicts stand out. Picking a start hour rebuilds the end-hour list.
' Checkbox handlers act only once FORM_LOAD_COMPLETE_TF is set, so values set during loading raise
' no prompt and do not close the dialog.
Partial Public Class frmMemberReserveAdd
    Inherits RenriLia.frm00ShowDialog

#Region "CUSTOM VARIABLE"

#End Region

#Region "COMMON METHOD"

    Private Sub sbReserveListTargetDate()
        Try

            ' The cursor is only switched when it differs; Finally always restores the default
            ' cursor, even when the query fails.
            If Me.Cursor <> Cursors.WaitCursor Then Me.Cursor = Cursors.WaitCursor

            ' The two strings cover the whole selected calendar day, and only rows with the status
            ' literal are returned, for all members.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                    "CS_MEMBER_RESERVE_SELECT",
                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlClient.SqlParameter("@AllMemberTF", True),
                                    New SqlClient.SqlParameter("@ReserveStatus", "예약중"),
                                    New SqlClient.SqlParameter("@StartDate", dtpReserveDate.Value.ToString("yyyy-MM-dd 00:00:00")),
                                    New SqlClient.SqlParameter("@EndDate", dtpReserveDate.Value.ToString("yyyy-MM-dd 23:59:59"))
                                    )

            lvReserveRoom.BeginUpdate()
            lvReserveRoom.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each row becomes one item whose Tag wraps the whole DataRow, so other code
                    ' can read any column back from the selection.
                    With lvReserveRoom.Items.Add("", 0)

                        ' This is needed so that per-subitem ForeColor takes effect; otherwise the
                        ' item's own style hides the colours set below.
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode(dr("ReserveDate").ToString, dr)
                        .Text = CType(dr("ReserveDate"), Date).ToString("HH:mm")

                        ' The reservation being edited is marked in blue with a suffix, and this
                        ' takes priority over the hour-clash colour.
                        If intMemberReserveKey = CType(dr("ReserveKey"), Integer) Then
                            .SubItems.Add(dr("MemberName").ToString & "(나)").ForeColor = Color.DodgerBlue
                        Else

                            If lbReserveTimeHour.SelectedIndex > -1 Then
                                ' This compares the selected start hour's code with the row's
                                ' hour, e.g. selected 14 and a row at 14:30 gives a red member
                                ' cell.
                                If RiverControl.RcCode.fnCtype(lbReserveTimeHour.SelectedItem).fnCode(0) = CType(dr("ReserveDate"), Date).Hour Then
                                    .SubItems.Add(dr("MemberName").ToString).ForeColor = Color.OrangeRed
                                    ' This jumps past the plain add below so exactly one member
                                    ' subitem is added per row.
                                    GoTo LABEL_MEMBER_COLUMN_EXIT
                                End If
                            End If

                            .SubItems.Add(dr("MemberName").ToString)
                        End If
LABEL_MEMBER_COLUMN_EXIT:

                        ' Room and reserver cells turn red when they match the current combo
                        ' choices, showing a clash in that column.
                        If cboReserveRoom.fnGetSelectedKey = dr("ReserveRoomKey") Then
                            .SubItems.Add(dr("ReserveRoomName").ToString).ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add(dr("ReserveRoomName").ToString)
                        End If

                        If RiverControl.RcCode.fnGetComboTextValue(cboReserveUserName) = dr("ReserveUserName") Then
                            .SubItems.Add(dr("ReserveUserName").ToString).ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add(dr("ReserveUserName").ToString)
                        End If

                        .SubItems.Add(dr("GuestCount").ToString)

                    End With
                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' This is paired with BeginUpdate so the list view repaints once after filling and
            ' resumes drawing even if an error occurred.
            lvReserveRoom.EndUpdate()
            Me.Cursor = Cursors.Default

        End Try
    End Sub


#End Region

#Region "CONTROL EVENT"
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged

        If FORM_LOAD_COMPLETE_TF Then
            If rsModal.Checked = False Then
                ' Setting DialogResult on the modal form closes it with No.
                DialogResult = Windows.Forms.DialogResult.No
            End If
        End If
    End Sub

    Private Sub cboReserveRoom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReserveRoom.SelectedIndexChanged
        sbReserveDateChanged()
    End Sub

    Private Sub cboReserveUserName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReserveUserName.SelectedIndexChanged
        sbReserveDateChanged()
    End Sub

    Private Sub dtpReserveDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpReserveDate.ValueChanged
        sbReserveDateChanged()
    End Sub

    ''' <summary>
    ''' All three selection handlers route here, so the heading and list always reflect the current
    ''' date, room and reserver together.
    ''' </summary>
    Private Sub sbReserveDateChanged()
        lblBookingList.fnSetText = dtpReserveDate.Value.ToString("MM월 dd일 예약 현황입니다.")
        Call sbReserveListTargetDate()
    End Sub

    Private Sub lbReserveTimeHour_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbReserveTimeHour.SelectedIndexChanged

        ' End hours run from the chosen start hour up to the business end hour, or to 23 when that
        ' setting is 0 or less. If the start is past that bound, the list stays empty.
        lbReserveEndHour.Items.Clear()

        Dim intSelectedHour As Integer = RiverControl.RcCode.fnCtype(lbReserveTimeHour.SelectedItem).fnCode(0)

        For i As Integer = intSelectedHour To CType(IIf(VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END > 0, VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END, 23), Integer)

            If VARS_RESERVE.VARS_RESERVE_24HOUR_TF Then
                lbReserveEndHour.Items.Add(New RiverControl.RcCode(String.Concat(i.ToString.PadLeft(2, "0"c), "시"), i))
            Else

                ' In 12-hour mode 12 keeps its own label and later hours subtract 12, e.g. start
                ' 10 and bound 13 give 10, 11, 12 and 1 with morning/afternoon prefixes.
                If i < 12 Then
                    lbReserveEndHour.Items.Add(New RiverControl.RcCode(String.Concat("오전", i.ToString.PadLeft(2, "0"c), "시"), i))
                Else

                    If i = 12 Then
                        lbReserveEndHour.Items.Add(New RiverControl.RcCode("오후12시", i))
                    Else
                        lbReserveEndHour.Items.Add(New RiverControl.RcCode(String.Concat("오후", (i - 12).ToString.PadLeft(2, "0"c), "시"), i))
                    End If
                End If
            End If
        Next

        If lbReserveEndHour.Items.Count > 0 Then
            lbReserveEndHour.SelectedIndex = 0

            ' The first item is always the start hour when the list is non-empty, so this search
            ' ends on index 0.
            For i As Integer = 0 To lbReserveEndHour.Items.Count - 1
                If RiverControl.RcCode.fnCtype(lbReserveEndHour.Items(i)).fnCode(0) = intSelectedHour Then
                    lbReserveEndHour.SelectedIndex = i
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub chkSmsNotifyTF_CheckedChanged() Handles chkSmsNotifyTF.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If chkSmsNotifyTF.Checked = False Then
                If RenriLia.FUNC_MSGBOX.ShowMsg("리마인드 알림을 해제하면 예약 확인 1시간전, 하루전 등의 리만인드 메시지가 전송되지 않습니다.",
                                                  MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                    ' Re-checking raises this handler again, but with Checked True so no second
                    ' prompt appears.
                    chkSmsNotifyTF.Checked = True
                End If
            End If
        End If
    End Sub


    Private Sub Form_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        RiverControl.RcUserLib.fnShowWebPage("https://help.example/member-reserve")
        ' Cancelling stops the form's default help handling after the help page has been opened.
        e.Cancel = True
    End Sub
#End Region

End Class
