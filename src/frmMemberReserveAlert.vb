' Pops up a reservation notice that reads the booking and, for a real member, the member's name
' and mobile, and then closes itself. A timer counts ticks up to intAutoCloseMax while the
' progress bar drains, then fades the form out and closes it. Opening the booking or the member
' from here pauses the count, and pinning stops it for good. The optional alarm sound plays before
' any data is read.
Imports System.Data.SqlClient

''' <summary>
''' Alert for a reservation: one coming up, or one taken online (then the caller gives the window
''' title). Shows the member and the booking.
''' </summary>
Public Class frmMemberReserveAlert
    ''' <summary>
    ''' Only a positive key loads member details. Otherwise the member button is disabled.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intReserveKey As Integer = 0
    Private strWinTitle As String = ""

    ' 자동 닫기
    Private intAutoCloseForm As Integer = 0
    ''' <summary>
    ''' Ticks before fading starts. It becomes -1 after pinning, which halts the countdown and also
    ''' keeps sbPauseAutoClose from restarting the timer.
    ''' </summary>
    Private intAutoCloseMax As Integer = 300
    Private dt As New DataTable

    Public Sub New(MemberKey As Integer, ReserveKey As Integer, Optional WinTitle As String = "")
        InitializeComponent()
        intMemberKey = MemberKey
        intReserveKey = ReserveKey
        strWinTitle = WinTitle
    End Sub

    Private Sub frmMemberReserveAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If strWinTitle.Length > 0 Then lblFormTitle.Text = strWinTitle
        If My.Settings.CONFIG_RESERVE_NOTIFY_ALARM_TF Then FUNC_COMMON.fnPlayNotifyAlarm()

        Try
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveKey", intReserveKey))
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = dt.Rows(0)
                ' The end is shown as a clock time only, so the range reads as one date with a
                ' start and an end time.
                txtReserveDate.Text = CDate(dr("ReserveDate")).ToString("yyyy-MM-dd HH:mm") & " ~ " & CDate(dr("ReserveEnd")).ToString("HH:mm")
                txtReserveRoom.Text = dr("ReserveRoomName").ToString
                txtReserveUser.Text = dr("ReserveUserName").ToString
                txtReserveProduct.Text = dr("ReserveProduct").ToString
            End If

            ' dt is reused here, so the reservation row is no longer held once the member query
            ' runs.
            If intMemberKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey))
                If dt.Rows.Count > 0 Then
                    txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dt.Rows(0)("MemberName").ToString)
                    txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dt.Rows(0)("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                End If
            Else
                btnMemberInfo.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' With the default of 300, the first tick sets the bar to 299 and the 300th tick sets it
        ' to 0. Fading begins after that.
        ProgressBar.Maximum = intAutoCloseMax
        Timer1.Start()
    End Sub

    Private Sub btnReserveView_Click(sender As Object, e As EventArgs) Handles btnReserveView.Click
        ' Pausing around the modal call keeps the alert from fading or closing while the window it
        ' opened is up.
        sbPauseAutoClose(True)
        FUNC_RESERVE.fnMemberReserveAdd(Owner, 0, intReserveKey)
        sbPauseAutoClose(False)
    End Sub

    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        sbPauseAutoClose(True)
        FUNC_MEMBER.fnMemberPopup(Owner, intMemberKey)
        sbPauseAutoClose(False)
    End Sub

    ' 창 고정
    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        Timer1.Stop()
        Opacity = 1
        ' The counter can never be below zero, so with a maximum of -1 neither Case matches and
        ' even a stray tick would not fade the form.
        intAutoCloseMax = -1
        btnPin.Text = "고정됨"
        btnPin.Enabled = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ' Stops the count while a window opened from here is up; it starts again from zero after.
    Private Sub sbPauseAutoClose(blnPauseTF As Boolean)
        If blnPauseTF Then
            Timer1.Stop()
            intAutoCloseForm = 0
            Opacity = 1
        ElseIf intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 타이머 (자동 닫기): about 30 seconds at the 100 ms default interval, then a fade.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Select Case intAutoCloseForm
            Case Is < intAutoCloseMax
                intAutoCloseForm += 1
                ProgressBar.Value = intAutoCloseMax - intAutoCloseForm
            Case Is = intAutoCloseMax
                ' Once the count reaches the maximum it stays there, so each later tick only
                ' lowers opacity by 0.05. From full opacity this takes about twenty ticks before
                ' the check below closes the form.
                Opacity = Opacity - 0.05
        End Select

        If Me.Opacity <= 0 Then
            Timer1.Stop()
            Me.Close()
        End If
    End Sub
End Class
