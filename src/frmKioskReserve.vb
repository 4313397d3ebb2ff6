' Load fills the room combo and the 24 hour slots, then sbClear sets the starting values.
' btnFind_Click finds the member through frmKioskMemberSelect and sets intMemberKey, which
' btnReserve_Click requires. A stored booking calls sbClear, so the next person starts from an
' empty screen. Prompts and results go to txtMessage, not message boxes; exceptions go to
' fnErrorReport.
Imports System.Data.SqlClient

''' <summary>
''' Kiosk screen where a member books a time: the member is found by mobile number, then picks
''' the day, the hour and the room. The booking is stored as a request (요청) for the shop to
''' confirm.
''' </summary>
Public Class frmKioskReserve
    ''' <summary>
    ''' 0 means no member has been found yet. Only btnFind_Click sets it, and sbClear resets it.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Holds the detail rows of the member found; only the first row's name is used.
    ''' </summary>
    Private dt As New DataTable

    Private Sub frmKioskReserve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboReserveRoom(cboReserveRoom, "예약실 선택")
        ' Each item's index equals its hour, which is why btnReserve_Click uses SelectedIndex as
        ' the hour.
        For intHour As Integer = 0 To 23
            cboReserveTime.Items.Add(intHour.ToString("00") & ":00")
        Next
        sbClear()
    End Sub

    Private Sub sbClear()
        intMemberKey = 0
        txtMobile.Text = ""
        txtMemberName.Text = ""
        dtpReserveDate.Value = Now.Date
        ' Preselects the next full hour, so at 14:20 it shows 15:00. From 23:00 on it stays at
        ' 23:00, which btnReserve_Click refuses for today.
        cboReserveTime.SelectedIndex = Math.Min(23, Now.Hour + 1)
        If cboReserveRoom.Items.Count > 0 Then cboReserveRoom.SelectedIndex = 0
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        ' Four digits are enough to search; the select form receives the digits as typed, without
        ' hyphens.
        Dim strMobile As String = txtMobile.Text.Replace("-", "").Trim
        If strMobile.Length < 4 Then
            txtMessage.Text = "휴대폰 번호를 입력하여 주세요."
            Exit Sub
        End If
        Try
            Dim frm As New frmKioskMemberSelect(strMobile)
            ' Needs OK and a positive key. On Cancel, the previously found member stays selected.
            If frm.ShowDialog() = DialogResult.OK AndAlso frm.fnGetMemberKey > 0 Then
                intMemberKey = frm.fnGetMemberKey
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey))
                If dt.Rows.Count > 0 Then txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dt.Rows(0)("MemberName").ToString)
                txtMessage.Text = "예약일과 시간을 선택하여 주세요."
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserve_Click(sender As Object, e As EventArgs) Handles btnReserve.Click
        If intMemberKey = 0 Then
            txtMessage.Text = "먼저 회원 조회를 하여 주세요."
            Exit Sub
        End If
        If cboReserveTime.SelectedIndex < 0 Then
            txtMessage.Text = "예약 시간을 선택하여 주세요."
            Exit Sub
        End If

        ' One hour from the chosen hour.
        Dim dtpStart As Date = dtpReserveDate.Value.Date.AddHours(cboReserveTime.SelectedIndex)
        Dim dtpEnd As Date = dtpStart.AddHours(1)
        ' Compared to the current time with its minutes, so the hour already under way counts as
        ' past: at 14:20, 14:00 is refused and 15:00 accepted.
        If dtpStart < Now Then
            txtMessage.Text = "지난 시간은 예약할 수 없습니다."
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Zero keys make a new booking with no group, type or staff, and status "요청" leaves it
            ' for the shop to confirm. The room key goes through Val and then CInt, with "0" when
            ' no room value is found.
            Dim intReserveKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_INSERT",
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@ReserveKey", 0),
                    New SqlParameter("@ReserveGroupKey", 0),
                    New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                    New SqlParameter("@MemberKey", intMemberKey),
                    New SqlParameter("@ReserveStatus", "요청"),
                    New SqlParameter("@ReserveTypeKey", 0),
                    New SqlParameter("@ReserveDate", dtpStart),
                    New SqlParameter("@ReserveEnd", dtpEnd),
                    New SqlParameter("@ReserveRoomKey", CInt(Val(RiverControl.RcCode.fnGetComboValue(cboReserveRoom, "0")))),
                    New SqlParameter("@ReserveProduct", ""),
                    New SqlParameter("@ReserveProductPrice", "0"),
                    New SqlParameter("@GuestCount", 1),
                    New SqlParameter("@ReserveMoney", 0),
                    New SqlParameter("@RequestMent", "키오스크 예약"),
                    New SqlParameter("@EtcMemo", ""),
                    New SqlParameter("@ReserveUserKey", 0),
                    New SqlParameter("@ReserveUserName", ""),
                    New SqlParameter("@SmsNotifyTF", False),
                    New SqlParameter("@SendSmsTF", False),
                    New SqlParameter("@GroupModifyType", 0)))
            ' A positive key means stored. sbClear then clears the form, and the message uses the
            ' local dtpStart, so the booked time is still shown.
            If intReserveKey > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "키오스크 예약 접수", intMemberKey, 0, 0, 0, False)
                sbClear()
                txtMessage.Text = dtpStart.ToString("yyyy-MM-dd HH:mm") & " 예약이 접수되었습니다."
            Else
                txtMessage.Text = "예약을 접수하지 못했습니다. 직원에게 문의하여 주세요."
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
